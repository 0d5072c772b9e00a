Partial Public Class FrmDesinger
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim GalleryItemGroup50 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        '
        'ListBoxRadioTypeBarItem1
        '
        Me.ListBoxRadioTypeBarItem1.Name = "ListBoxRadioTypeBarItem1"
        '
        'FilterElementShowAllValueBarItem1
        '
        Me.FilterElementShowAllValueBarItem1.Id = 233
        Me.FilterElementShowAllValueBarItem1.Name = "FilterElementShowAllValueBarItem1"
        '
        'FilterElementEnableSearchBarItem1
        '
        Me.FilterElementEnableSearchBarItem1.Id = 234
        Me.FilterElementEnableSearchBarItem1.Name = "FilterElementEnableSearchBarItem1"
        '
        'TreeViewAutoExpandBarItem1
        '
        Me.TreeViewAutoExpandBarItem1.Id = 235
        Me.TreeViewAutoExpandBarItem1.Name = "TreeViewAutoExpandBarItem1"
        '
        'DateFilterTypeBarItem1
        '
        Me.DateFilterTypeBarItem1.Id = 236
        Me.DateFilterTypeBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterExactTypeBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterFromTypeBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterToTypeBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterRangeTypeBarItem1)})
        Me.DateFilterTypeBarItem1.Name = "DateFilterTypeBarItem1"
        Me.DateFilterTypeBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'DateFilterExactTypeBarItem1
        '
        Me.DateFilterExactTypeBarItem1.Id = 237
        Me.DateFilterExactTypeBarItem1.Name = "DateFilterExactTypeBarItem1"
        '
        'DateFilterFromTypeBarItem1
        '
        Me.DateFilterFromTypeBarItem1.Id = 238
        Me.DateFilterFromTypeBarItem1.Name = "DateFilterFromTypeBarItem1"
        '
        'DateFilterToTypeBarItem1
        '
        Me.DateFilterToTypeBarItem1.Id = 239
        Me.DateFilterToTypeBarItem1.Name = "DateFilterToTypeBarItem1"
        '
        'DateFilterRangeTypeBarItem1
        '
        Me.DateFilterRangeTypeBarItem1.Id = 240
        Me.DateFilterRangeTypeBarItem1.Name = "DateFilterRangeTypeBarItem1"
        '
        'DateFilterArrangementModeBarItem1
        '
        Me.DateFilterArrangementModeBarItem1.Id = 241
        Me.DateFilterArrangementModeBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterAutoHeightArrangementModeBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterHorizontalArrangementModeBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterVerticalArrangementModeBarItem1)})
        Me.DateFilterArrangementModeBarItem1.Name = "DateFilterArrangementModeBarItem1"
        Me.DateFilterArrangementModeBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'DateFilterAutoHeightArrangementModeBarItem1
        '
        Me.DateFilterAutoHeightArrangementModeBarItem1.Id = 242
        Me.DateFilterAutoHeightArrangementModeBarItem1.Name = "DateFilterAutoHeightArrangementModeBarItem1"
        '
        'DateFilterHorizontalArrangementModeBarItem1
        '
        Me.DateFilterHorizontalArrangementModeBarItem1.Id = 243
        Me.DateFilterHorizontalArrangementModeBarItem1.Name = "DateFilterHorizontalArrangementModeBarItem1"
        '
        'DateFilterVerticalArrangementModeBarItem1
        '
        Me.DateFilterVerticalArrangementModeBarItem1.Id = 244
        Me.DateFilterVerticalArrangementModeBarItem1.Name = "DateFilterVerticalArrangementModeBarItem1"
        '
        'DateFilterDatePickerLocationBarItem1
        '
        Me.DateFilterDatePickerLocationBarItem1.Id = 245
        Me.DateFilterDatePickerLocationBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterFarDatePickerLocationBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterNearDatePickerLocationBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DateFilterHiddenDatePickerLocationBarItem1)})
        Me.DateFilterDatePickerLocationBarItem1.Name = "DateFilterDatePickerLocationBarItem1"
        Me.DateFilterDatePickerLocationBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'DateFilterFarDatePickerLocationBarItem1
        '
        Me.DateFilterFarDatePickerLocationBarItem1.Id = 246
        Me.DateFilterFarDatePickerLocationBarItem1.Name = "DateFilterFarDatePickerLocationBarItem1"
        '
        'DateFilterNearDatePickerLocationBarItem1
        '
        Me.DateFilterNearDatePickerLocationBarItem1.Id = 247
        Me.DateFilterNearDatePickerLocationBarItem1.Name = "DateFilterNearDatePickerLocationBarItem1"
        '
        'DateFilterHiddenDatePickerLocationBarItem1
        '
        Me.DateFilterHiddenDatePickerLocationBarItem1.Id = 248
        Me.DateFilterHiddenDatePickerLocationBarItem1.Name = "DateFilterHiddenDatePickerLocationBarItem1"
        '
        'DateFilterEditDateTimePeriodsBarItem1
        '
        Me.DateFilterEditDateTimePeriodsBarItem1.Id = 249
        Me.DateFilterEditDateTimePeriodsBarItem1.Name = "DateFilterEditDateTimePeriodsBarItem1"
        '
        'ımageSizeModeClipBarItem1
        '
        Me.ımageSizeModeClipBarItem1.Id = 250
        Me.ımageSizeModeClipBarItem1.Name = "ımageSizeModeClipBarItem1"
        '
        'ımageSizeModeStretchBarItem1
        '
        Me.ımageSizeModeStretchBarItem1.Id = 251
        Me.ımageSizeModeStretchBarItem1.Name = "ımageSizeModeStretchBarItem1"
        '
        'ımageSizeModeSqueezeBarItem1
        '
        Me.ımageSizeModeSqueezeBarItem1.Id = 252
        Me.ımageSizeModeSqueezeBarItem1.Name = "ımageSizeModeSqueezeBarItem1"
        '
        'ımageSizeModeZoomBarItem1
        '
        Me.ımageSizeModeZoomBarItem1.Id = 253
        Me.ımageSizeModeZoomBarItem1.Name = "ımageSizeModeZoomBarItem1"
        '
        'ımageAlignmentTopLeftBarItem1
        '
        Me.ımageAlignmentTopLeftBarItem1.Id = 254
        Me.ımageAlignmentTopLeftBarItem1.Name = "ımageAlignmentTopLeftBarItem1"
        Me.ımageAlignmentTopLeftBarItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'ımageAlignmentCenterLeftBarItem1
        '
        Me.ımageAlignmentCenterLeftBarItem1.Id = 255
        Me.ımageAlignmentCenterLeftBarItem1.Name = "ımageAlignmentCenterLeftBarItem1"
        Me.ımageAlignmentCenterLeftBarItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'ımageAlignmentBottomLeftBarItem1
        '
        Me.ımageAlignmentBottomLeftBarItem1.Id = 256
        Me.ımageAlignmentBottomLeftBarItem1.Name = "ımageAlignmentBottomLeftBarItem1"
        Me.ımageAlignmentBottomLeftBarItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'ımageAlignmentTopCenterBarItem1
        '
        Me.ımageAlignmentTopCenterBarItem1.Id = 257
        Me.ımageAlignmentTopCenterBarItem1.Name = "ımageAlignmentTopCenterBarItem1"
        Me.ımageAlignmentTopCenterBarItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'ımageAlignmentCenterCenterBarItem1
        '
        Me.ımageAlignmentCenterCenterBarItem1.Id = 258
        Me.ımageAlignmentCenterCenterBarItem1.Name = "ımageAlignmentCenterCenterBarItem1"
        Me.ımageAlignmentCenterCenterBarItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'ımageAlignmentBottomCenterBarItem1
        '
        Me.ımageAlignmentBottomCenterBarItem1.Id = 259
        Me.ımageAlignmentBottomCenterBarItem1.Name = "ımageAlignmentBottomCenterBarItem1"
        Me.ımageAlignmentBottomCenterBarItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'ımageAlignmentTopRightBarItem1
        '
        Me.ımageAlignmentTopRightBarItem1.Id = 260
        Me.ımageAlignmentTopRightBarItem1.Name = "ımageAlignmentTopRightBarItem1"
        Me.ımageAlignmentTopRightBarItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'ımageAlignmentCenterRightBarItem1
        '
        Me.ımageAlignmentCenterRightBarItem1.Id = 261
        Me.ımageAlignmentCenterRightBarItem1.Name = "ımageAlignmentCenterRightBarItem1"
        Me.ımageAlignmentCenterRightBarItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'ımageAlignmentBottomRightBarItem1
        '
        Me.ımageAlignmentBottomRightBarItem1.Id = 262
        Me.ımageAlignmentBottomRightBarItem1.Name = "ımageAlignmentBottomRightBarItem1"
        Me.ımageAlignmentBottomRightBarItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'TextBoxEditTextBarItem1
        '
        Me.TextBoxEditTextBarItem1.Id = 263
        Me.TextBoxEditTextBarItem1.Name = "TextBoxEditTextBarItem1"
        '
        'TextBoxInsertFieldBarItem1
        '
        Me.TextBoxInsertFieldBarItem1.Id = 264
        Me.TextBoxInsertFieldBarItem1.Name = "TextBoxInsertFieldBarItem1"
        '
        'TreemapSliceAndDiceLayoutAlgorithmBarItem1
        '
        Me.TreemapSliceAndDiceLayoutAlgorithmBarItem1.Id = 265
        Me.TreemapSliceAndDiceLayoutAlgorithmBarItem1.Name = "TreemapSliceAndDiceLayoutAlgorithmBarItem1"
        '
        'TreemapSquarifiedLayoutAlgorithmBarItem1
        '
        Me.TreemapSquarifiedLayoutAlgorithmBarItem1.Id = 266
        Me.TreemapSquarifiedLayoutAlgorithmBarItem1.Name = "TreemapSquarifiedLayoutAlgorithmBarItem1"
        '
        'TreemapStripedLayoutAlgorithmBarItem1
        '
        Me.TreemapStripedLayoutAlgorithmBarItem1.Id = 267
        Me.TreemapStripedLayoutAlgorithmBarItem1.Name = "TreemapStripedLayoutAlgorithmBarItem1"
        '
        'TreemapLayoutDirectionBarItem1
        '
        Me.TreemapLayoutDirectionBarItem1.Id = 268
        Me.TreemapLayoutDirectionBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapBottomLeftToTopRightLayoutDirectionBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapBottomRightToTopLeftLayoutDirectionBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTopLeftToBottomRightLayoutDirectionBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTopRightToBottomLeftLayoutDirectionBarItem1)})
        Me.TreemapLayoutDirectionBarItem1.Name = "TreemapLayoutDirectionBarItem1"
        Me.TreemapLayoutDirectionBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'TreemapBottomLeftToTopRightLayoutDirectionBarItem1
        '
        Me.TreemapBottomLeftToTopRightLayoutDirectionBarItem1.Id = 269
        Me.TreemapBottomLeftToTopRightLayoutDirectionBarItem1.Name = "TreemapBottomLeftToTopRightLayoutDirectionBarItem1"
        '
        'TreemapBottomRightToTopLeftLayoutDirectionBarItem1
        '
        Me.TreemapBottomRightToTopLeftLayoutDirectionBarItem1.Id = 270
        Me.TreemapBottomRightToTopLeftLayoutDirectionBarItem1.Name = "TreemapBottomRightToTopLeftLayoutDirectionBarItem1"
        '
        'TreemapTopLeftToBottomRightLayoutDirectionBarItem1
        '
        Me.TreemapTopLeftToBottomRightLayoutDirectionBarItem1.Id = 271
        Me.TreemapTopLeftToBottomRightLayoutDirectionBarItem1.Name = "TreemapTopLeftToBottomRightLayoutDirectionBarItem1"
        '
        'TreemapTopRightToBottomLeftLayoutDirectionBarItem1
        '
        Me.TreemapTopRightToBottomLeftLayoutDirectionBarItem1.Id = 272
        Me.TreemapTopRightToBottomLeftLayoutDirectionBarItem1.Name = "TreemapTopRightToBottomLeftLayoutDirectionBarItem1"
        '
        'TreemapTileLabelsBarItem1
        '
        Me.TreemapTileLabelsBarItem1.Id = 273
        Me.TreemapTileLabelsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileLabelsNoneBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileLabelsArgumentBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileLabelsValueBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileLabelsArgumentAndValueBarItem1)})
        Me.TreemapTileLabelsBarItem1.Name = "TreemapTileLabelsBarItem1"
        Me.TreemapTileLabelsBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'TreemapTileLabelsNoneBarItem1
        '
        Me.TreemapTileLabelsNoneBarItem1.Id = 274
        Me.TreemapTileLabelsNoneBarItem1.Name = "TreemapTileLabelsNoneBarItem1"
        '
        'TreemapTileLabelsArgumentBarItem1
        '
        Me.TreemapTileLabelsArgumentBarItem1.Id = 275
        Me.TreemapTileLabelsArgumentBarItem1.Name = "TreemapTileLabelsArgumentBarItem1"
        '
        'TreemapTileLabelsValueBarItem1
        '
        Me.TreemapTileLabelsValueBarItem1.Id = 276
        Me.TreemapTileLabelsValueBarItem1.Name = "TreemapTileLabelsValueBarItem1"
        '
        'TreemapTileLabelsArgumentAndValueBarItem1
        '
        Me.TreemapTileLabelsArgumentAndValueBarItem1.Id = 277
        Me.TreemapTileLabelsArgumentAndValueBarItem1.Name = "TreemapTileLabelsArgumentAndValueBarItem1"
        '
        'TreemapTileTooltipsBarItem1
        '
        Me.TreemapTileTooltipsBarItem1.Id = 278
        Me.TreemapTileTooltipsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileTooltipsNoneBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileTooltipsArgumentBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileTooltipsValueBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileTooltipsArgumentAndValueBarItem1)})
        Me.TreemapTileTooltipsBarItem1.Name = "TreemapTileTooltipsBarItem1"
        Me.TreemapTileTooltipsBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'TreemapTileTooltipsNoneBarItem1
        '
        Me.TreemapTileTooltipsNoneBarItem1.Id = 279
        Me.TreemapTileTooltipsNoneBarItem1.Name = "TreemapTileTooltipsNoneBarItem1"
        '
        'TreemapTileTooltipsArgumentBarItem1
        '
        Me.TreemapTileTooltipsArgumentBarItem1.Id = 280
        Me.TreemapTileTooltipsArgumentBarItem1.Name = "TreemapTileTooltipsArgumentBarItem1"
        '
        'TreemapTileTooltipsValueBarItem1
        '
        Me.TreemapTileTooltipsValueBarItem1.Id = 281
        Me.TreemapTileTooltipsValueBarItem1.Name = "TreemapTileTooltipsValueBarItem1"
        '
        'TreemapTileTooltipsArgumentAndValueBarItem1
        '
        Me.TreemapTileTooltipsArgumentAndValueBarItem1.Id = 282
        Me.TreemapTileTooltipsArgumentAndValueBarItem1.Name = "TreemapTileTooltipsArgumentAndValueBarItem1"
        '
        'TreemapGroupLabelsBarItem1
        '
        Me.TreemapGroupLabelsBarItem1.Id = 283
        Me.TreemapGroupLabelsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupLabelsNoneBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupLabelsArgumentBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupLabelsValueBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupLabelsArgumentAndValueBarItem1)})
        Me.TreemapGroupLabelsBarItem1.Name = "TreemapGroupLabelsBarItem1"
        Me.TreemapGroupLabelsBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'TreemapGroupLabelsNoneBarItem1
        '
        Me.TreemapGroupLabelsNoneBarItem1.Id = 284
        Me.TreemapGroupLabelsNoneBarItem1.Name = "TreemapGroupLabelsNoneBarItem1"
        '
        'TreemapGroupLabelsArgumentBarItem1
        '
        Me.TreemapGroupLabelsArgumentBarItem1.Id = 285
        Me.TreemapGroupLabelsArgumentBarItem1.Name = "TreemapGroupLabelsArgumentBarItem1"
        '
        'TreemapGroupLabelsValueBarItem1
        '
        Me.TreemapGroupLabelsValueBarItem1.Id = 286
        Me.TreemapGroupLabelsValueBarItem1.Name = "TreemapGroupLabelsValueBarItem1"
        '
        'TreemapGroupLabelsArgumentAndValueBarItem1
        '
        Me.TreemapGroupLabelsArgumentAndValueBarItem1.Id = 287
        Me.TreemapGroupLabelsArgumentAndValueBarItem1.Name = "TreemapGroupLabelsArgumentAndValueBarItem1"
        '
        'TreemapGroupTooltipsBarItem1
        '
        Me.TreemapGroupTooltipsBarItem1.Id = 288
        Me.TreemapGroupTooltipsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupTooltipsNoneBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupTooltipsArgumentBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupTooltipsValueBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupTooltipsArgumentAndValueBarItem1)})
        Me.TreemapGroupTooltipsBarItem1.Name = "TreemapGroupTooltipsBarItem1"
        Me.TreemapGroupTooltipsBarItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'TreemapGroupTooltipsNoneBarItem1
        '
        Me.TreemapGroupTooltipsNoneBarItem1.Id = 289
        Me.TreemapGroupTooltipsNoneBarItem1.Name = "TreemapGroupTooltipsNoneBarItem1"
        '
        'TreemapGroupTooltipsArgumentBarItem1
        '
        Me.TreemapGroupTooltipsArgumentBarItem1.Id = 290
        Me.TreemapGroupTooltipsArgumentBarItem1.Name = "TreemapGroupTooltipsArgumentBarItem1"
        '
        'TreemapGroupTooltipsValueBarItem1
        '
        Me.TreemapGroupTooltipsValueBarItem1.Id = 291
        Me.TreemapGroupTooltipsValueBarItem1.Name = "TreemapGroupTooltipsValueBarItem1"
        '
        'TreemapGroupTooltipsArgumentAndValueBarItem1
        '
        Me.TreemapGroupTooltipsArgumentAndValueBarItem1.Id = 292
        Me.TreemapGroupTooltipsArgumentAndValueBarItem1.Name = "TreemapGroupTooltipsArgumentAndValueBarItem1"
        '
        'ımageLoadBarItem1
        '
        Me.ımageLoadBarItem1.Id = 293
        Me.ımageLoadBarItem1.Name = "ımageLoadBarItem1"
        '
        'ımageImportBarItem1
        '
        Me.ımageImportBarItem1.Id = 294
        Me.ımageImportBarItem1.Name = "ımageImportBarItem1"
        '
        'GroupMasterFilterBarItem1
        '
        Me.GroupMasterFilterBarItem1.Id = 295
        Me.GroupMasterFilterBarItem1.Name = "GroupMasterFilterBarItem1"
        '
        'GroupIgnoreMasterFilterBarItem1
        '
        Me.GroupIgnoreMasterFilterBarItem1.Id = 296
        Me.GroupIgnoreMasterFilterBarItem1.Name = "GroupIgnoreMasterFilterBarItem1"
        '
        'ShowGroupCaptionBarItem1
        '
        Me.ShowGroupCaptionBarItem1.Id = 297
        Me.ShowGroupCaptionBarItem1.Name = "ShowGroupCaptionBarItem1"
        '
        'EditGroupNamesBarItem1
        '
        Me.EditGroupNamesBarItem1.Id = 298
        Me.EditGroupNamesBarItem1.Name = "EditGroupNamesBarItem1"
        '
        'TabPageMasterFilterBarItem1
        '
        Me.TabPageMasterFilterBarItem1.Id = 299
        Me.TabPageMasterFilterBarItem1.Name = "TabPageMasterFilterBarItem1"
        '
        'TabPageIgnoreMasterFilterBarItem1
        '
        Me.TabPageIgnoreMasterFilterBarItem1.Id = 300
        Me.TabPageIgnoreMasterFilterBarItem1.Name = "TabPageIgnoreMasterFilterBarItem1"
        '
        'ShowTabPageCaptionBarItem1
        '
        Me.ShowTabPageCaptionBarItem1.Id = 301
        Me.ShowTabPageCaptionBarItem1.Name = "ShowTabPageCaptionBarItem1"
        '
        'EditTabPageNamesBarItem1
        '
        Me.EditTabPageNamesBarItem1.Id = 302
        Me.EditTabPageNamesBarItem1.Name = "EditTabPageNamesBarItem1"
        '
        'DisplayItemAsTabPageBarItem1
        '
        Me.DisplayItemAsTabPageBarItem1.Id = 303
        Me.DisplayItemAsTabPageBarItem1.Name = "DisplayItemAsTabPageBarItem1"
        '
        'ReorderTabsBarItem1
        '
        Me.ReorderTabsBarItem1.Id = 304
        Me.ReorderTabsBarItem1.Name = "ReorderTabsBarItem1"
        '
        'UndoItem1
        '
        Me.UndoItem1.Enabled = False
        Me.UndoItem1.Id = 312
        Me.UndoItem1.Name = "UndoItem1"
        '
        'RedoItem1
        '
        Me.RedoItem1.Enabled = False
        Me.RedoItem1.Id = 313
        Me.RedoItem1.Name = "RedoItem1"
        '
        'FileOpenItem1
        '
        Me.FileOpenItem1.Enabled = False
        Me.FileOpenItem1.Id = 314
        Me.FileOpenItem1.Name = "FileOpenItem1"
        '
        'PasteItem1
        '
        Me.PasteItem1.Enabled = False
        Me.PasteItem1.Id = 315
        Me.PasteItem1.Name = "PasteItem1"
        '
        'CutItem1
        '
        Me.CutItem1.Enabled = False
        Me.CutItem1.Id = 316
        Me.CutItem1.Name = "CutItem1"
        '
        'CopyItem1
        '
        Me.CopyItem1.Enabled = False
        Me.CopyItem1.Id = 317
        Me.CopyItem1.Name = "CopyItem1"
        '
        'PasteSpecialItem1
        '
        Me.PasteSpecialItem1.Enabled = False
        Me.PasteSpecialItem1.Id = 318
        Me.PasteSpecialItem1.Name = "PasteSpecialItem1"
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Id = 305
        Me.BarButtonGroup1.ItemLinks.Add(Me.ChangeFontNameItem1)
        Me.BarButtonGroup1.ItemLinks.Add(Me.ChangeFontSizeItem1)
        Me.BarButtonGroup1.ItemLinks.Add(Me.FontSizeIncreaseItem1)
        Me.BarButtonGroup1.ItemLinks.Add(Me.FontSizeDecreaseItem1)
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        Me.BarButtonGroup1.Tag = "{97BBE334-159B-44d9-A168-0411957565E8}"
        '
        'ChangeFontNameItem1
        '
        Me.ChangeFontNameItem1.Edit = Me.RepositoryItemFontEdit1
        Me.ChangeFontNameItem1.Enabled = False
        Me.ChangeFontNameItem1.Id = 319
        Me.ChangeFontNameItem1.Name = "ChangeFontNameItem1"
        '
        'RepositoryItemFontEdit1
        '
        Me.RepositoryItemFontEdit1.AutoHeight = False
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"
        '
        'ChangeFontSizeItem1
        '
        Me.ChangeFontSizeItem1.Edit = Me.RepositoryItemRichEditFontSizeEdit1
        Me.ChangeFontSizeItem1.Enabled = False
        Me.ChangeFontSizeItem1.Id = 320
        Me.ChangeFontSizeItem1.Name = "ChangeFontSizeItem1"
        '
        'RepositoryItemRichEditFontSizeEdit1
        '
        Me.RepositoryItemRichEditFontSizeEdit1.AutoHeight = False
        Me.RepositoryItemRichEditFontSizeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditFontSizeEdit1.Control = Nothing
        Me.RepositoryItemRichEditFontSizeEdit1.Name = "RepositoryItemRichEditFontSizeEdit1"
        '
        'FontSizeIncreaseItem1
        '
        Me.FontSizeIncreaseItem1.Enabled = False
        Me.FontSizeIncreaseItem1.Id = 321
        Me.FontSizeIncreaseItem1.Name = "FontSizeIncreaseItem1"
        '
        'FontSizeDecreaseItem1
        '
        Me.FontSizeDecreaseItem1.Enabled = False
        Me.FontSizeDecreaseItem1.Id = 322
        Me.FontSizeDecreaseItem1.Name = "FontSizeDecreaseItem1"
        '
        'BarButtonGroup2
        '
        Me.BarButtonGroup2.Id = 306
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontBoldItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontItalicItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontUnderlineItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontDoubleUnderlineItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontStrikeoutItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontDoubleStrikeoutItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontSuperscriptItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontSubscriptItem1)
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        Me.BarButtonGroup2.Tag = "{433DA7F0-03E2-4650-9DB5-66DD92D16E39}"
        '
        'ToggleFontBoldItem1
        '
        Me.ToggleFontBoldItem1.Enabled = False
        Me.ToggleFontBoldItem1.Id = 323
        Me.ToggleFontBoldItem1.Name = "ToggleFontBoldItem1"
        '
        'ToggleFontItalicItem1
        '
        Me.ToggleFontItalicItem1.Enabled = False
        Me.ToggleFontItalicItem1.Id = 324
        Me.ToggleFontItalicItem1.Name = "ToggleFontItalicItem1"
        '
        'ToggleFontUnderlineItem1
        '
        Me.ToggleFontUnderlineItem1.Enabled = False
        Me.ToggleFontUnderlineItem1.Id = 325
        Me.ToggleFontUnderlineItem1.Name = "ToggleFontUnderlineItem1"
        '
        'ToggleFontDoubleUnderlineItem1
        '
        Me.ToggleFontDoubleUnderlineItem1.Enabled = False
        Me.ToggleFontDoubleUnderlineItem1.Id = 326
        Me.ToggleFontDoubleUnderlineItem1.Name = "ToggleFontDoubleUnderlineItem1"
        '
        'ToggleFontStrikeoutItem1
        '
        Me.ToggleFontStrikeoutItem1.Enabled = False
        Me.ToggleFontStrikeoutItem1.Id = 327
        Me.ToggleFontStrikeoutItem1.Name = "ToggleFontStrikeoutItem1"
        '
        'ToggleFontDoubleStrikeoutItem1
        '
        Me.ToggleFontDoubleStrikeoutItem1.Enabled = False
        Me.ToggleFontDoubleStrikeoutItem1.Id = 328
        Me.ToggleFontDoubleStrikeoutItem1.Name = "ToggleFontDoubleStrikeoutItem1"
        '
        'ToggleFontSuperscriptItem1
        '
        Me.ToggleFontSuperscriptItem1.Enabled = False
        Me.ToggleFontSuperscriptItem1.Id = 329
        Me.ToggleFontSuperscriptItem1.Name = "ToggleFontSuperscriptItem1"
        '
        'ToggleFontSubscriptItem1
        '
        Me.ToggleFontSubscriptItem1.Enabled = False
        Me.ToggleFontSubscriptItem1.Id = 330
        Me.ToggleFontSubscriptItem1.Name = "ToggleFontSubscriptItem1"
        '
        'BarButtonGroup3
        '
        Me.BarButtonGroup3.Id = 307
        Me.BarButtonGroup3.ItemLinks.Add(Me.ChangeFontColorItem1)
        Me.BarButtonGroup3.ItemLinks.Add(Me.ChangeFontHighlightColorItem1)
        Me.BarButtonGroup3.Name = "BarButtonGroup3"
        Me.BarButtonGroup3.Tag = "{DF8C5334-EDE3-47c9-A42C-FE9A9247E180}"
        '
        'ChangeFontColorItem1
        '
        Me.ChangeFontColorItem1.Enabled = False
        Me.ChangeFontColorItem1.Id = 331
        Me.ChangeFontColorItem1.Name = "ChangeFontColorItem1"
        '
        'ChangeFontHighlightColorItem1
        '
        Me.ChangeFontHighlightColorItem1.Enabled = False
        Me.ChangeFontHighlightColorItem1.Id = 332
        Me.ChangeFontHighlightColorItem1.Name = "ChangeFontHighlightColorItem1"
        '
        'ChangeTextCaseItem1
        '
        Me.ChangeTextCaseItem1.Enabled = False
        Me.ChangeTextCaseItem1.Id = 333
        Me.ChangeTextCaseItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextUpperCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextLowerCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.CapitalizeEachWordCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTextCaseItem1)})
        Me.ChangeTextCaseItem1.Name = "ChangeTextCaseItem1"
        '
        'MakeTextUpperCaseItem1
        '
        Me.MakeTextUpperCaseItem1.Enabled = False
        Me.MakeTextUpperCaseItem1.Id = 334
        Me.MakeTextUpperCaseItem1.Name = "MakeTextUpperCaseItem1"
        '
        'MakeTextLowerCaseItem1
        '
        Me.MakeTextLowerCaseItem1.Enabled = False
        Me.MakeTextLowerCaseItem1.Id = 335
        Me.MakeTextLowerCaseItem1.Name = "MakeTextLowerCaseItem1"
        '
        'CapitalizeEachWordCaseItem1
        '
        Me.CapitalizeEachWordCaseItem1.Enabled = False
        Me.CapitalizeEachWordCaseItem1.Id = 336
        Me.CapitalizeEachWordCaseItem1.Name = "CapitalizeEachWordCaseItem1"
        '
        'ToggleTextCaseItem1
        '
        Me.ToggleTextCaseItem1.Enabled = False
        Me.ToggleTextCaseItem1.Id = 337
        Me.ToggleTextCaseItem1.Name = "ToggleTextCaseItem1"
        '
        'ClearFormattingItem1
        '
        Me.ClearFormattingItem1.Enabled = False
        Me.ClearFormattingItem1.Id = 338
        Me.ClearFormattingItem1.Name = "ClearFormattingItem1"
        '
        'BarButtonGroup4
        '
        Me.BarButtonGroup4.Id = 308
        Me.BarButtonGroup4.ItemLinks.Add(Me.ToggleBulletedListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.ToggleNumberingListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.ToggleMultiLevelListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.RtlToggleBulletedListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.RtlToggleNumberingListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.RtlToggleMultiLevelListItem1)
        Me.BarButtonGroup4.Name = "BarButtonGroup4"
        Me.BarButtonGroup4.Tag = "{0B3A7A43-3079-4ce0-83A8-3789F5F6DC9F}"
        '
        'ToggleBulletedListItem1
        '
        Me.ToggleBulletedListItem1.Enabled = False
        Me.ToggleBulletedListItem1.Id = 339
        Me.ToggleBulletedListItem1.Name = "ToggleBulletedListItem1"
        '
        'ToggleNumberingListItem1
        '
        Me.ToggleNumberingListItem1.Enabled = False
        Me.ToggleNumberingListItem1.Id = 340
        Me.ToggleNumberingListItem1.Name = "ToggleNumberingListItem1"
        '
        'ToggleMultiLevelListItem1
        '
        Me.ToggleMultiLevelListItem1.Enabled = False
        Me.ToggleMultiLevelListItem1.Id = 341
        Me.ToggleMultiLevelListItem1.Name = "ToggleMultiLevelListItem1"
        '
        'RtlToggleBulletedListItem1
        '
        Me.RtlToggleBulletedListItem1.Enabled = False
        Me.RtlToggleBulletedListItem1.Id = 342
        Me.RtlToggleBulletedListItem1.Name = "RtlToggleBulletedListItem1"
        '
        'RtlToggleNumberingListItem1
        '
        Me.RtlToggleNumberingListItem1.Enabled = False
        Me.RtlToggleNumberingListItem1.Id = 343
        Me.RtlToggleNumberingListItem1.Name = "RtlToggleNumberingListItem1"
        '
        'RtlToggleMultiLevelListItem1
        '
        Me.RtlToggleMultiLevelListItem1.Enabled = False
        Me.RtlToggleMultiLevelListItem1.Id = 344
        Me.RtlToggleMultiLevelListItem1.Name = "RtlToggleMultiLevelListItem1"
        '
        'BarButtonGroup5
        '
        Me.BarButtonGroup5.Id = 309
        Me.BarButtonGroup5.ItemLinks.Add(Me.DecreaseIndentItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.ıncreaseIndentItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.RtlDecreaseIndentItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.RtlIncreaseIndentItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleParagraphLeftToRightItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleParagraphRightToLeftItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleShowWhitespaceItem1)
        Me.BarButtonGroup5.Name = "BarButtonGroup5"
        Me.BarButtonGroup5.Tag = "{4747D5AB-2BEB-4ea6-9A1D-8E4FB36F1B40}"
        '
        'DecreaseIndentItem1
        '
        Me.DecreaseIndentItem1.Enabled = False
        Me.DecreaseIndentItem1.Id = 345
        Me.DecreaseIndentItem1.Name = "DecreaseIndentItem1"
        '
        'ıncreaseIndentItem1
        '
        Me.ıncreaseIndentItem1.Enabled = False
        Me.ıncreaseIndentItem1.Id = 346
        Me.ıncreaseIndentItem1.Name = "ıncreaseIndentItem1"
        '
        'RtlDecreaseIndentItem1
        '
        Me.RtlDecreaseIndentItem1.Enabled = False
        Me.RtlDecreaseIndentItem1.Id = 347
        Me.RtlDecreaseIndentItem1.Name = "RtlDecreaseIndentItem1"
        '
        'RtlIncreaseIndentItem1
        '
        Me.RtlIncreaseIndentItem1.Enabled = False
        Me.RtlIncreaseIndentItem1.Id = 348
        Me.RtlIncreaseIndentItem1.Name = "RtlIncreaseIndentItem1"
        '
        'ToggleParagraphLeftToRightItem1
        '
        Me.ToggleParagraphLeftToRightItem1.Enabled = False
        Me.ToggleParagraphLeftToRightItem1.Id = 349
        Me.ToggleParagraphLeftToRightItem1.Name = "ToggleParagraphLeftToRightItem1"
        '
        'ToggleParagraphRightToLeftItem1
        '
        Me.ToggleParagraphRightToLeftItem1.Enabled = False
        Me.ToggleParagraphRightToLeftItem1.Id = 350
        Me.ToggleParagraphRightToLeftItem1.Name = "ToggleParagraphRightToLeftItem1"
        '
        'ToggleShowWhitespaceItem1
        '
        Me.ToggleShowWhitespaceItem1.Enabled = False
        Me.ToggleShowWhitespaceItem1.Id = 351
        Me.ToggleShowWhitespaceItem1.Name = "ToggleShowWhitespaceItem1"
        '
        'BarButtonGroup6
        '
        Me.BarButtonGroup6.Id = 310
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentLeftItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentCenterItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentRightItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentJustifyItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentArabicJustifyGroupItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentDistributeItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentThaiDistributeItem1)
        Me.BarButtonGroup6.Name = "BarButtonGroup6"
        Me.BarButtonGroup6.Tag = "{8E89E775-996E-49a0-AADA-DE338E34732E}"
        '
        'ToggleParagraphAlignmentLeftItem1
        '
        Me.ToggleParagraphAlignmentLeftItem1.Enabled = False
        Me.ToggleParagraphAlignmentLeftItem1.Id = 352
        Me.ToggleParagraphAlignmentLeftItem1.Name = "ToggleParagraphAlignmentLeftItem1"
        '
        'ToggleParagraphAlignmentCenterItem1
        '
        Me.ToggleParagraphAlignmentCenterItem1.Enabled = False
        Me.ToggleParagraphAlignmentCenterItem1.Id = 353
        Me.ToggleParagraphAlignmentCenterItem1.Name = "ToggleParagraphAlignmentCenterItem1"
        '
        'ToggleParagraphAlignmentRightItem1
        '
        Me.ToggleParagraphAlignmentRightItem1.Enabled = False
        Me.ToggleParagraphAlignmentRightItem1.Id = 354
        Me.ToggleParagraphAlignmentRightItem1.Name = "ToggleParagraphAlignmentRightItem1"
        '
        'ToggleParagraphAlignmentJustifyItem1
        '
        Me.ToggleParagraphAlignmentJustifyItem1.Enabled = False
        Me.ToggleParagraphAlignmentJustifyItem1.Id = 355
        Me.ToggleParagraphAlignmentJustifyItem1.Name = "ToggleParagraphAlignmentJustifyItem1"
        '
        'ToggleParagraphAlignmentArabicJustifyGroupItem1
        '
        Me.ToggleParagraphAlignmentArabicJustifyGroupItem1.Enabled = False
        Me.ToggleParagraphAlignmentArabicJustifyGroupItem1.Id = 356
        Me.ToggleParagraphAlignmentArabicJustifyGroupItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentArabicJustifyItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyLowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyMediumItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyHighItem1)})
        Me.ToggleParagraphAlignmentArabicJustifyGroupItem1.Name = "ToggleParagraphAlignmentArabicJustifyGroupItem1"
        '
        'ToggleParagraphAlignmentArabicJustifyItem1
        '
        Me.ToggleParagraphAlignmentArabicJustifyItem1.Enabled = False
        Me.ToggleParagraphAlignmentArabicJustifyItem1.Id = 357
        Me.ToggleParagraphAlignmentArabicJustifyItem1.Name = "ToggleParagraphAlignmentArabicJustifyItem1"
        '
        'ToggleParagraphAlignmentJustifyLowItem1
        '
        Me.ToggleParagraphAlignmentJustifyLowItem1.Enabled = False
        Me.ToggleParagraphAlignmentJustifyLowItem1.Id = 358
        Me.ToggleParagraphAlignmentJustifyLowItem1.Name = "ToggleParagraphAlignmentJustifyLowItem1"
        '
        'ToggleParagraphAlignmentJustifyMediumItem1
        '
        Me.ToggleParagraphAlignmentJustifyMediumItem1.Enabled = False
        Me.ToggleParagraphAlignmentJustifyMediumItem1.Id = 359
        Me.ToggleParagraphAlignmentJustifyMediumItem1.Name = "ToggleParagraphAlignmentJustifyMediumItem1"
        '
        'ToggleParagraphAlignmentJustifyHighItem1
        '
        Me.ToggleParagraphAlignmentJustifyHighItem1.Enabled = False
        Me.ToggleParagraphAlignmentJustifyHighItem1.Id = 360
        Me.ToggleParagraphAlignmentJustifyHighItem1.Name = "ToggleParagraphAlignmentJustifyHighItem1"
        '
        'ToggleParagraphAlignmentDistributeItem1
        '
        Me.ToggleParagraphAlignmentDistributeItem1.Enabled = False
        Me.ToggleParagraphAlignmentDistributeItem1.Id = 361
        Me.ToggleParagraphAlignmentDistributeItem1.Name = "ToggleParagraphAlignmentDistributeItem1"
        '
        'ToggleParagraphAlignmentThaiDistributeItem1
        '
        Me.ToggleParagraphAlignmentThaiDistributeItem1.Enabled = False
        Me.ToggleParagraphAlignmentThaiDistributeItem1.Id = 362
        Me.ToggleParagraphAlignmentThaiDistributeItem1.Name = "ToggleParagraphAlignmentThaiDistributeItem1"
        '
        'BarButtonGroup7
        '
        Me.BarButtonGroup7.Id = 311
        Me.BarButtonGroup7.ItemLinks.Add(Me.ChangeParagraphLineSpacingItem1)
        Me.BarButtonGroup7.ItemLinks.Add(Me.ChangeParagraphBackColorItem1)
        Me.BarButtonGroup7.Name = "BarButtonGroup7"
        Me.BarButtonGroup7.Tag = "{9A8DEAD8-3890-4857-A395-EC625FD02217}"
        '
        'ChangeParagraphLineSpacingItem1
        '
        Me.ChangeParagraphLineSpacingItem1.Enabled = False
        Me.ChangeParagraphLineSpacingItem1.Id = 363
        Me.ChangeParagraphLineSpacingItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSingleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSesquialteralParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetDoubleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineSpacingFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingAfterParagraphItem1)})
        Me.ChangeParagraphLineSpacingItem1.Name = "ChangeParagraphLineSpacingItem1"
        '
        'SetSingleParagraphSpacingItem1
        '
        Me.SetSingleParagraphSpacingItem1.Enabled = False
        Me.SetSingleParagraphSpacingItem1.Id = 364
        Me.SetSingleParagraphSpacingItem1.Name = "SetSingleParagraphSpacingItem1"
        '
        'SetSesquialteralParagraphSpacingItem1
        '
        Me.SetSesquialteralParagraphSpacingItem1.Enabled = False
        Me.SetSesquialteralParagraphSpacingItem1.Id = 365
        Me.SetSesquialteralParagraphSpacingItem1.Name = "SetSesquialteralParagraphSpacingItem1"
        '
        'SetDoubleParagraphSpacingItem1
        '
        Me.SetDoubleParagraphSpacingItem1.Enabled = False
        Me.SetDoubleParagraphSpacingItem1.Id = 366
        Me.SetDoubleParagraphSpacingItem1.Name = "SetDoubleParagraphSpacingItem1"
        '
        'ShowLineSpacingFormItem1
        '
        Me.ShowLineSpacingFormItem1.Enabled = False
        Me.ShowLineSpacingFormItem1.Id = 367
        Me.ShowLineSpacingFormItem1.Name = "ShowLineSpacingFormItem1"
        '
        'AddSpacingBeforeParagraphItem1
        '
        Me.AddSpacingBeforeParagraphItem1.Enabled = False
        Me.AddSpacingBeforeParagraphItem1.Id = 368
        Me.AddSpacingBeforeParagraphItem1.Name = "AddSpacingBeforeParagraphItem1"
        '
        'RemoveSpacingBeforeParagraphItem1
        '
        Me.RemoveSpacingBeforeParagraphItem1.Enabled = False
        Me.RemoveSpacingBeforeParagraphItem1.Id = 369
        Me.RemoveSpacingBeforeParagraphItem1.Name = "RemoveSpacingBeforeParagraphItem1"
        '
        'AddSpacingAfterParagraphItem1
        '
        Me.AddSpacingAfterParagraphItem1.Enabled = False
        Me.AddSpacingAfterParagraphItem1.Id = 370
        Me.AddSpacingAfterParagraphItem1.Name = "AddSpacingAfterParagraphItem1"
        '
        'RemoveSpacingAfterParagraphItem1
        '
        Me.RemoveSpacingAfterParagraphItem1.Enabled = False
        Me.RemoveSpacingAfterParagraphItem1.Id = 371
        Me.RemoveSpacingAfterParagraphItem1.Name = "RemoveSpacingAfterParagraphItem1"
        '
        'ChangeParagraphBackColorItem1
        '
        Me.ChangeParagraphBackColorItem1.Enabled = False
        Me.ChangeParagraphBackColorItem1.Id = 372
        Me.ChangeParagraphBackColorItem1.Name = "ChangeParagraphBackColorItem1"
        '
        'GalleryChangeStyleItem1
        '
        Me.GalleryChangeStyleItem1.Enabled = False
        Me.GalleryChangeStyleItem1.Gallery.ColumnCount = 10
        Me.GalleryChangeStyleItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup50})
        Me.GalleryChangeStyleItem1.Gallery.ImageSize = New System.Drawing.Size(65, 46)
        Me.GalleryChangeStyleItem1.Id = 373
        Me.GalleryChangeStyleItem1.Name = "GalleryChangeStyleItem1"
        '
        'FindItem1
        '
        Me.FindItem1.Enabled = False
        Me.FindItem1.Id = 374
        Me.FindItem1.Name = "FindItem1"
        '
        'ReplaceItem1
        '
        Me.ReplaceItem1.Enabled = False
        Me.ReplaceItem1.Id = 375
        Me.ReplaceItem1.Name = "ReplaceItem1"
        '
        'ınsertTableItem1
        '
        Me.ınsertTableItem1.Enabled = False
        Me.ınsertTableItem1.Id = 376
        Me.ınsertTableItem1.Name = "ınsertTableItem1"
        '
        'ınsertFloatingPictureItem1
        '
        Me.ınsertFloatingPictureItem1.Enabled = False
        Me.ınsertFloatingPictureItem1.Id = 377
        Me.ınsertFloatingPictureItem1.Name = "ınsertFloatingPictureItem1"
        '
        'ınsertBookmarkItem1
        '
        Me.ınsertBookmarkItem1.Enabled = False
        Me.ınsertBookmarkItem1.Id = 378
        Me.ınsertBookmarkItem1.Name = "ınsertBookmarkItem1"
        '
        'ınsertHyperlinkItem1
        '
        Me.ınsertHyperlinkItem1.Enabled = False
        Me.ınsertHyperlinkItem1.Id = 379
        Me.ınsertHyperlinkItem1.Name = "ınsertHyperlinkItem1"
        '
        'ınsertSymbolItem1
        '
        Me.ınsertSymbolItem1.Enabled = False
        Me.ınsertSymbolItem1.Id = 380
        Me.ınsertSymbolItem1.Name = "ınsertSymbolItem1"
        '
        'PivotToolsRibbonPageCategory1
        '
        Me.PivotToolsRibbonPageCategory1.Control = Me.DashboardDesigner1
        Me.PivotToolsRibbonPageCategory1.Name = "PivotToolsRibbonPageCategory1"
        Me.PivotToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.DataRibbonPage1, Me.DashboardItemDesignRibbonPage1})
        Me.PivotToolsRibbonPageCategory1.Visible = False
        '
        'DataRibbonPage1
        '
        Me.DataRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FilteringRibbonPageGroup1, Me.ınteractivitySettingsRibbonPageGroup1})
        Me.DataRibbonPage1.Name = "DataRibbonPage1"
        Me.DataRibbonPage1.Visible = False
        '
        'FilteringRibbonPageGroup1
        '
        Me.FilteringRibbonPageGroup1.AllowTextClipping = False
        Me.FilteringRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FilteringRibbonPageGroup1.ItemLinks.Add(Me.EditFilterBarItem1)
        Me.FilteringRibbonPageGroup1.ItemLinks.Add(Me.ClearFilterBarItem1)
        Me.FilteringRibbonPageGroup1.ItemLinks.Add(Me.EditVisibleDataFilterBarItem1)
        Me.FilteringRibbonPageGroup1.Name = "FilteringRibbonPageGroup1"
        '
        'ınteractivitySettingsRibbonPageGroup1
        '
        Me.ınteractivitySettingsRibbonPageGroup1.AllowTextClipping = False
        Me.ınteractivitySettingsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ınteractivitySettingsRibbonPageGroup1.ItemLinks.Add(Me.ıgnoreMasterFiltersBarItem1)
        Me.ınteractivitySettingsRibbonPageGroup1.Name = "ınteractivitySettingsRibbonPageGroup1"
    End Sub

End Class

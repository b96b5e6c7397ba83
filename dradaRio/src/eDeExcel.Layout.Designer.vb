Partial Class eDeExcel
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(eDeExcel))
        Me.cmsPaste = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.eDKCMPaste = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.pasteToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.pasteSpecialToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.saveToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.forwardToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.deleteToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.toolStripMenuItem5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.exitToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsBusinessCards = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsBusinessCardsItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.otherBusinessCardsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsSignatures = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsSignaturesItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.signaturesToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsFollowUp = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsFollowUpItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.todayToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.tomorrowToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.thisWeekToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.nextWeekToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.noDateToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.customToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.addReminderToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.clearFlagToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.flagForRecipientsToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.toolStripMenuItem3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.toolStripMenuItem4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.cmsSpelling = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsSpellingItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.spellingGrammerToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.researchToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.thesaoursToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.translateToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.translationScreentipToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.setLanguageToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.wordCountToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.clearFlagToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.flagForRecipientsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.toolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.toolStripMenuItem2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.cmsFormPublish = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsFormPublishItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.publishFormToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.publishFormAsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsTable = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsTableItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.insertTableToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.drawTableToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.convertTextToTableToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.excelSpreadsheetToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.quickTablesToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsTextBox = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsTextBoxItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.drawTextBoxToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.saveSelectionToTextBoxGalleryToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsDropCap = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsDropCapItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.dropCapOptionsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsEquation = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsEquationItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.insertNewEquationToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.saveTextTToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsQuickParts = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsQuickPartsItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.saveSelectionToQuickPartsGalleryToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsSymbol = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsSymbolItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.moreSymbolsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsShapes = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsShapesItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.newDrawingCanvasToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsThemes = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsThemesItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.resetToThemeFromTemplateToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.moreThemesOnMicrosoftOfficeToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.browseForThemesToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.saveCurrentThemeToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsPageColor = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsPageColorItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.noColorToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.moreColorsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.fillEffectsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.toolStripMenuItem6 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.cmsUseVotingButtons = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsUseVotingButtonsItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.approveRejectToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.yesNoToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.yesNoMaybeToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator10 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.customToolStripMenuItem2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.toolStripMenuItem7 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.cmsSaveSentItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsSaveSentItemItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.otherFolderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.useDefaultFolderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.dotNotSaveToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.toolStripMenuItem8 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.cmsChangeCase = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsChangeCaseItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.sentenceCaseToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.lowercaseToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.uPPERCASEToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.capitalizeEachWordToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.tOGGLECASEToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsSpacing = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsSpacingItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.singleSpacingToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.spacingToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.doubleSpacingToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.paragraphToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsBottomBorder = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsBottomBorderItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.bottomBorderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.topBorderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.leftBorderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.rightBorderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator6 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.noBorderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.allBordersToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.outsideBordersToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.insideBordersToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator7 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.insideHorizontalBorderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.insideVerticalBorderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.diagonalDownBorderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.diagonalUpBorderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator8 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.horizontalLineToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator9 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.drawTableToolStripMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.viewGridlinesToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.bordersAndShadingToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.toolStripMenuItem9 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.toolStripMenuItem10 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.toolStripMenuItem11 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.toolStripMenuItem12 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.cmsChangeStyles = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsChangeStylesItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.styleSetToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.colorsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.fontsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.setAsDefaultToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.toolStripMenuItem13 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.cmsQuickStyles = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsQuickStylesItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.saveSelectionAsNewStyleToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.clearFormattingToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.applyStylesToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsFind = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsFindItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.findToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.goToToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmsSelect = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.cmsSelectItems = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.selectAllToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.selectObjectsToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.selectTextWithSimilarFormattingToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.eDKRibbon = New ComponentFactory.Krypton.Ribbon.KryptonRibbon()
        Me.buttonSpecHelp = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.qatSave = New ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton()
        Me.qatUndo = New ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton()
        Me.qatRedo = New ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton()
        Me.qatQuickPrint = New ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton()
        Me.qatForward = New ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton()
        Me.qatDelete = New ComponentFactory.Krypton.Ribbon.KryptonRibbonQATButton()
        Me.eDKCMItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.eDKCMItem2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator11 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.eDKCMItem3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.eDKCMItem4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.kryptonContextMenuHeading1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.kryptonContextMenuItem10 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.eDKCMItem5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.eDKCMItem6 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator13 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.eDKCMItem7 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuItems2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.kryptonContextMenuHeading2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.kryptonContextMenuItem11 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuItem12 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuItem13 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuItem14 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator15 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.kryptonContextMenuItems3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.kryptonContextMenuHeading3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.kryptonContextMenuItem15 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.kryptonContextMenuSeparator12 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.eDKCMItem8 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.eDKCMItem9 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.eDKRRecentDoc1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonRecentDoc()
        Me.eDKRRecentDoc2 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonRecentDoc()
        Me.eDKRRecentDoc3 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonRecentDoc()
        Me.eDKRRecentDoc4 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonRecentDoc()
        Me.eDKRRecentDoc5 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonRecentDoc()
        Me.eDKRRecentDoc6 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonRecentDoc()
        Me.eDKRRecentDoc7 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonRecentDoc()
        Me.eDKRRecentDoc8 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonRecentDoc()
        Me.buttonSpecAppMenu1 = New ComponentFactory.Krypton.Ribbon.ButtonSpecAppMenu()
        Me.TabMessage = New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab()
        Me.groupClipboard = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.clipboard1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.clipboardPaste = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.clipboard2 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.clipboardCut = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.clipboardCopy = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.clipboardFormatPainter = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.KryptonRibbonGroupLines3 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines()
        Me.clipboardredo = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.clipboardUndo = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.groupBasicText = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.basicTextLines = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines()
        Me.basicTextFont = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.basicTextFontLarger = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.basicTextFontSmaller = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.basicTextRubout = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.basicTextRuboutButton = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.basicTextStyle = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.basicTextStyleBold = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.basicTextStyleItalic = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.basicTextStyleUnderline = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.basicTextColors = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.basicTextColorBack = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterColorButton()
        Me.basicTextColorText = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterColorButton()
        Me.basicTextAlignment = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.basicTextAlignLeft = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.basicTextAlignCenter = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.basicTextAlignRight = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.groupZoom = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.proofingTriple = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.zoomMessageZoom = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.zoomMessageZoomOut = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.TabInsert = New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab()
        Me.groupInsertInclude = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple5 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.includeInsertCalendar = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.groupInsertIllustrations = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple6 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.illustrationsPicture = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.illustrationsClipArt = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.kryptonRibbonGroupTriple7 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.illustrationsShapes = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.illustrationsSmartArt = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.illustrationsChart = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.groupLinks = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple2 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.linksHyperlink = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.groupText = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple8 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.textTextBox = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.textQuickParts = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.textWordArt = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.kryptonRibbonGroupTriple9 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.textDropCap = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.textDateAndTime = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.textObject = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.groupSymbols = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.symbolsEquation = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.symbolSymbol = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.symbolHorizontalLine = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.TabOptions = New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab()
        Me.groupOptionsThemes = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple10 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.themesTheme = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.kryptonRibbonGroupTriple11 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.themesColors = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.themesFonts = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.themesEffects = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.kryptonRibbonGroupSeparator1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator()
        Me.kryptonRibbonGroupTriple12 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.themesPageColor = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.TabFormatText = New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab()
        Me.groupFormatClipboard = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple17 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.formatClipboardPaste = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.kryptonRibbonGroupTriple18 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.formatClipboardCut = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.formatClipboardCopy = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.formatClipboardFormatPainter = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.groupFormatFont = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupLines1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines()
        Me.kryptonRibbonGroupCluster1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontGrowFont = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontShrinkFont = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.kryptonRibbonGroupCluster2 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontTextClear = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.kryptonRibbonGroupCluster4 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontTextBackColor = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.textFontColor = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.kryptonRibbonGroupCluster3 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontBold = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontItalic = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontUnderline = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontStrikethrough = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontSubscript = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontSuperscript = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontChangeCase = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.groupFormatParagraph = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupLines2 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines()
        Me.kryptonRibbonGroupCluster6 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontDecreaseIndent = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontIncreaseIndent = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.kryptonRibbonGroupCluster7 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontSort = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.kryptonRibbonGroupCluster8 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontMarkers = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.kryptonRibbonGroupCluster9 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontJustifyLeft = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontJustifyCenter = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontJustifyRight = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontJustify = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.kryptonRibbonGroupCluster10 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontSpacing = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.kryptonRibbonGroupCluster11 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupCluster()
        Me.fontShading = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.fontBottomBorder = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupClusterButton()
        Me.groupFormatStyles = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple19 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.stylesChangeStyles = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.groupFormatZoom = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple20 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.zoomZoom = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.groupFormatEditing = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.kryptonRibbonGroupTriple21 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.kryptonRibbonGroupButton4 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.kryptonRibbonGroupButton5 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.kryptonRibbonGroupButton6 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.TabDeveloper = New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab()
        Me.developerCode = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.developerCodeTriple = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.developerCodeVB = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.developerCodeMacros = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.developerForm = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.developerFormTriple = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.developerFormDesignThis = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.developerFormDesignA = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.developerFormPublish = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.todayToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.tomorrowToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.thisWeekToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.nextWeekToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.noDateToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.customToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.addReminderToolStripMenuItem = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.eDFormulaeBox = New ComponentFactory.Krypton.Toolkit.KryptonRichTextBox()
        Me.eDStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.eDSSLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.eDSSRangeInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.eDSpreadSheet = New unvell.ReoGrid.ReoGridControl()
        Me.TextColorDLG = New System.Windows.Forms.ColorDialog()
        Me.eDFontDLG = New System.Windows.Forms.FontDialog()
        CType(Me.eDKRibbon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.eDStatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmsPaste
        '
        Me.cmsPaste.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.eDKCMPaste})
        '
        'eDKCMPaste
        '
        Me.eDKCMPaste.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.pasteToolStripMenuItem, Me.pasteSpecialToolStripMenuItem})
        '
        'pasteToolStripMenuItem
        '
        Me.pasteToolStripMenuItem.Text = "Paste"
        '
        'pasteSpecialToolStripMenuItem
        '
        Me.pasteSpecialToolStripMenuItem.Text = "Paste Special"
        '
        'saveToolStripMenuItem
        '
        Me.saveToolStripMenuItem.Text = "Project Data Save"
        '
        'forwardToolStripMenuItem
        '
        Me.forwardToolStripMenuItem.Text = "Forward"
        '
        'deleteToolStripMenuItem
        '
        Me.deleteToolStripMenuItem.Text = "Delete"
        '
        'exitToolStripMenuItem
        '
        Me.exitToolStripMenuItem.Text = "Exit"
        '
        'cmsBusinessCards
        '
        Me.cmsBusinessCards.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsBusinessCardsItems})
        '
        'cmsBusinessCardsItems
        '
        Me.cmsBusinessCardsItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.otherBusinessCardsToolStripMenuItem})
        '
        'otherBusinessCardsToolStripMenuItem
        '
        Me.otherBusinessCardsToolStripMenuItem.Text = "Other Business Cards..."
        '
        'cmsSignatures
        '
        Me.cmsSignatures.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsSignaturesItems})
        '
        'cmsSignaturesItems
        '
        Me.cmsSignaturesItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.signaturesToolStripMenuItem})
        '
        'signaturesToolStripMenuItem
        '
        Me.signaturesToolStripMenuItem.Text = "Signatures..."
        '
        'cmsFollowUp
        '
        Me.cmsFollowUp.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsFollowUpItems})
        '
        'cmsFollowUpItems
        '
        Me.cmsFollowUpItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.todayToolStripMenuItem1, Me.tomorrowToolStripMenuItem1, Me.thisWeekToolStripMenuItem1, Me.nextWeekToolStripMenuItem1, Me.noDateToolStripMenuItem1, Me.customToolStripMenuItem1, Me.kryptonContextMenuSeparator2, Me.addReminderToolStripMenuItem1, Me.clearFlagToolStripMenuItem1, Me.kryptonContextMenuSeparator1, Me.flagForRecipientsToolStripMenuItem1})
        '
        'todayToolStripMenuItem1
        '
        Me.todayToolStripMenuItem1.Text = "Today"
        '
        'tomorrowToolStripMenuItem1
        '
        Me.tomorrowToolStripMenuItem1.Text = "Tomorrow"
        '
        'thisWeekToolStripMenuItem1
        '
        Me.thisWeekToolStripMenuItem1.Text = "This Week"
        '
        'nextWeekToolStripMenuItem1
        '
        Me.nextWeekToolStripMenuItem1.Text = "Next Week"
        '
        'noDateToolStripMenuItem1
        '
        Me.noDateToolStripMenuItem1.Text = "No Date"
        '
        'customToolStripMenuItem1
        '
        Me.customToolStripMenuItem1.Text = "Custom..."
        '
        'addReminderToolStripMenuItem1
        '
        Me.addReminderToolStripMenuItem1.Text = "Add Reminder..."
        '
        'clearFlagToolStripMenuItem1
        '
        Me.clearFlagToolStripMenuItem1.Text = "Clear Flag"
        '
        'flagForRecipientsToolStripMenuItem1
        '
        Me.flagForRecipientsToolStripMenuItem1.Text = "Flag For Recipients..."
        '
        'cmsSpelling
        '
        Me.cmsSpelling.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsSpellingItems})
        '
        'cmsSpellingItems
        '
        Me.cmsSpellingItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.spellingGrammerToolStripMenuItem, Me.researchToolStripMenuItem, Me.thesaoursToolStripMenuItem, Me.translateToolStripMenuItem, Me.translationScreentipToolStripMenuItem, Me.setLanguageToolStripMenuItem, Me.wordCountToolStripMenuItem, Me.clearFlagToolStripMenuItem, Me.flagForRecipientsToolStripMenuItem})
        '
        'spellingGrammerToolStripMenuItem
        '
        Me.spellingGrammerToolStripMenuItem.Text = "Spelling & Grammer"
        '
        'researchToolStripMenuItem
        '
        Me.researchToolStripMenuItem.Text = "Research..."
        '
        'thesaoursToolStripMenuItem
        '
        Me.thesaoursToolStripMenuItem.Text = "Thesaurus..."
        '
        'translateToolStripMenuItem
        '
        Me.translateToolStripMenuItem.Text = "Translate..."
        '
        'translationScreentipToolStripMenuItem
        '
        Me.translationScreentipToolStripMenuItem.Text = "Translation Screentip..."
        '
        'setLanguageToolStripMenuItem
        '
        Me.setLanguageToolStripMenuItem.Text = "Set Language..."
        '
        'wordCountToolStripMenuItem
        '
        Me.wordCountToolStripMenuItem.Text = "Word Count..."
        '
        'clearFlagToolStripMenuItem
        '
        Me.clearFlagToolStripMenuItem.Text = "Clear Flag"
        '
        'flagForRecipientsToolStripMenuItem
        '
        Me.flagForRecipientsToolStripMenuItem.Text = "Flag for Recipients..."
        '
        'cmsFormPublish
        '
        Me.cmsFormPublish.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsFormPublishItems})
        '
        'cmsFormPublishItems
        '
        Me.cmsFormPublishItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.publishFormToolStripMenuItem, Me.publishFormAsToolStripMenuItem})
        '
        'publishFormToolStripMenuItem
        '
        Me.publishFormToolStripMenuItem.Text = "Publish Form"
        '
        'publishFormAsToolStripMenuItem
        '
        Me.publishFormAsToolStripMenuItem.Text = "Publish Form As..."
        '
        'cmsTable
        '
        Me.cmsTable.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsTableItems})
        '
        'cmsTableItems
        '
        Me.cmsTableItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.insertTableToolStripMenuItem, Me.drawTableToolStripMenuItem, Me.convertTextToTableToolStripMenuItem, Me.excelSpreadsheetToolStripMenuItem, Me.quickTablesToolStripMenuItem})
        '
        'insertTableToolStripMenuItem
        '
        Me.insertTableToolStripMenuItem.Text = "Insert Table..."
        '
        'drawTableToolStripMenuItem
        '
        Me.drawTableToolStripMenuItem.Text = "Draw Table"
        '
        'convertTextToTableToolStripMenuItem
        '
        Me.convertTextToTableToolStripMenuItem.Text = "Convert Text to Table..."
        '
        'excelSpreadsheetToolStripMenuItem
        '
        Me.excelSpreadsheetToolStripMenuItem.Text = "Excel Spreadsheet"
        '
        'quickTablesToolStripMenuItem
        '
        Me.quickTablesToolStripMenuItem.Text = "Quick Tables"
        '
        'cmsTextBox
        '
        Me.cmsTextBox.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsTextBoxItems})
        '
        'cmsTextBoxItems
        '
        Me.cmsTextBoxItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.drawTextBoxToolStripMenuItem, Me.saveSelectionToTextBoxGalleryToolStripMenuItem})
        '
        'drawTextBoxToolStripMenuItem
        '
        Me.drawTextBoxToolStripMenuItem.Text = "Draw Text Box"
        '
        'saveSelectionToTextBoxGalleryToolStripMenuItem
        '
        Me.saveSelectionToTextBoxGalleryToolStripMenuItem.Text = "Save Selection to Text Box Gallery"
        '
        'cmsDropCap
        '
        Me.cmsDropCap.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsDropCapItems})
        '
        'cmsDropCapItems
        '
        Me.cmsDropCapItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.dropCapOptionsToolStripMenuItem})
        '
        'dropCapOptionsToolStripMenuItem
        '
        Me.dropCapOptionsToolStripMenuItem.Text = "Drop Cap Options..."
        '
        'cmsEquation
        '
        Me.cmsEquation.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsEquationItems})
        '
        'cmsEquationItems
        '
        Me.cmsEquationItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.insertNewEquationToolStripMenuItem, Me.saveTextTToolStripMenuItem})
        '
        'insertNewEquationToolStripMenuItem
        '
        Me.insertNewEquationToolStripMenuItem.Text = "Insert New Equation"
        '
        'saveTextTToolStripMenuItem
        '
        Me.saveTextTToolStripMenuItem.Text = "Save Selection to Equation Gallery..."
        '
        'cmsQuickParts
        '
        Me.cmsQuickParts.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsQuickPartsItems})
        '
        'cmsQuickPartsItems
        '
        Me.cmsQuickPartsItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.saveSelectionToQuickPartsGalleryToolStripMenuItem})
        '
        'saveSelectionToQuickPartsGalleryToolStripMenuItem
        '
        Me.saveSelectionToQuickPartsGalleryToolStripMenuItem.Text = "Save Selection to Quick Parts Gallery..."
        '
        'cmsSymbol
        '
        Me.cmsSymbol.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsSymbolItems})
        '
        'cmsSymbolItems
        '
        Me.cmsSymbolItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.moreSymbolsToolStripMenuItem})
        '
        'moreSymbolsToolStripMenuItem
        '
        Me.moreSymbolsToolStripMenuItem.Text = "More Symbols..."
        '
        'cmsShapes
        '
        Me.cmsShapes.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsShapesItems})
        '
        'cmsShapesItems
        '
        Me.cmsShapesItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.newDrawingCanvasToolStripMenuItem})
        '
        'newDrawingCanvasToolStripMenuItem
        '
        Me.newDrawingCanvasToolStripMenuItem.Text = "New Drawing Canvas"
        '
        'cmsThemes
        '
        Me.cmsThemes.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsThemesItems})
        '
        'cmsThemesItems
        '
        Me.cmsThemesItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.resetToThemeFromTemplateToolStripMenuItem, Me.moreThemesOnMicrosoftOfficeToolStripMenuItem, Me.browseForThemesToolStripMenuItem, Me.saveCurrentThemeToolStripMenuItem})
        '
        'resetToThemeFromTemplateToolStripMenuItem
        '
        Me.resetToThemeFromTemplateToolStripMenuItem.Text = "Reset to Theme from Template"
        '
        'moreThemesOnMicrosoftOfficeToolStripMenuItem
        '
        Me.moreThemesOnMicrosoftOfficeToolStripMenuItem.Text = "More Themes on Microsoft Office"
        '
        'browseForThemesToolStripMenuItem
        '
        Me.browseForThemesToolStripMenuItem.Text = "Browse for Themes..."
        '
        'saveCurrentThemeToolStripMenuItem
        '
        Me.saveCurrentThemeToolStripMenuItem.Text = "Save Current Theme..."
        '
        'cmsPageColor
        '
        Me.cmsPageColor.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsPageColorItems})
        '
        'cmsPageColorItems
        '
        Me.cmsPageColorItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.noColorToolStripMenuItem, Me.kryptonContextMenuSeparator3, Me.moreColorsToolStripMenuItem, Me.fillEffectsToolStripMenuItem})
        '
        'noColorToolStripMenuItem
        '
        Me.noColorToolStripMenuItem.Text = "No Color"
        '
        'moreColorsToolStripMenuItem
        '
        Me.moreColorsToolStripMenuItem.Text = "More Colors..."
        '
        'fillEffectsToolStripMenuItem
        '
        Me.fillEffectsToolStripMenuItem.Text = "Fill Effects..."
        '
        'cmsUseVotingButtons
        '
        Me.cmsUseVotingButtons.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsUseVotingButtonsItems})
        '
        'cmsUseVotingButtonsItems
        '
        Me.cmsUseVotingButtonsItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.approveRejectToolStripMenuItem, Me.yesNoToolStripMenuItem, Me.yesNoMaybeToolStripMenuItem, Me.kryptonContextMenuSeparator10, Me.customToolStripMenuItem2})
        '
        'approveRejectToolStripMenuItem
        '
        Me.approveRejectToolStripMenuItem.Text = "Approve; Reject"
        '
        'yesNoToolStripMenuItem
        '
        Me.yesNoToolStripMenuItem.Text = "Yes; No"
        '
        'yesNoMaybeToolStripMenuItem
        '
        Me.yesNoMaybeToolStripMenuItem.Text = "Yes; No; Maybe"
        '
        'customToolStripMenuItem2
        '
        Me.customToolStripMenuItem2.Text = "Custom..."
        '
        'cmsSaveSentItem
        '
        Me.cmsSaveSentItem.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsSaveSentItemItems})
        '
        'cmsSaveSentItemItems
        '
        Me.cmsSaveSentItemItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.otherFolderToolStripMenuItem, Me.kryptonContextMenuSeparator4, Me.useDefaultFolderToolStripMenuItem, Me.dotNotSaveToolStripMenuItem})
        '
        'otherFolderToolStripMenuItem
        '
        Me.otherFolderToolStripMenuItem.Text = "Other Folder..."
        '
        'useDefaultFolderToolStripMenuItem
        '
        Me.useDefaultFolderToolStripMenuItem.Checked = True
        Me.useDefaultFolderToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.useDefaultFolderToolStripMenuItem.Text = "Use Default Folder"
        '
        'dotNotSaveToolStripMenuItem
        '
        Me.dotNotSaveToolStripMenuItem.Text = "Dot Not Save"
        '
        'cmsChangeCase
        '
        Me.cmsChangeCase.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsChangeCaseItems})
        '
        'cmsChangeCaseItems
        '
        Me.cmsChangeCaseItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.sentenceCaseToolStripMenuItem, Me.lowercaseToolStripMenuItem, Me.uPPERCASEToolStripMenuItem, Me.capitalizeEachWordToolStripMenuItem, Me.tOGGLECASEToolStripMenuItem})
        '
        'sentenceCaseToolStripMenuItem
        '
        Me.sentenceCaseToolStripMenuItem.Text = "Sentence case."
        '
        'lowercaseToolStripMenuItem
        '
        Me.lowercaseToolStripMenuItem.Text = "lowercase"
        '
        'uPPERCASEToolStripMenuItem
        '
        Me.uPPERCASEToolStripMenuItem.Text = "UPPERCASE"
        '
        'capitalizeEachWordToolStripMenuItem
        '
        Me.capitalizeEachWordToolStripMenuItem.Text = "Capitalize Each Word"
        '
        'tOGGLECASEToolStripMenuItem
        '
        Me.tOGGLECASEToolStripMenuItem.Text = "tOGGLE cASE"
        '
        'cmsSpacing
        '
        Me.cmsSpacing.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsSpacingItems})
        '
        'cmsSpacingItems
        '
        Me.cmsSpacingItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.singleSpacingToolStripMenuItem, Me.spacingToolStripMenuItem, Me.doubleSpacingToolStripMenuItem, Me.paragraphToolStripMenuItem})
        '
        'singleSpacingToolStripMenuItem
        '
        Me.singleSpacingToolStripMenuItem.Text = "Single Spacing"
        '
        'spacingToolStripMenuItem
        '
        Me.spacingToolStripMenuItem.Text = "1.5 Spacing"
        '
        'doubleSpacingToolStripMenuItem
        '
        Me.doubleSpacingToolStripMenuItem.Text = "Double Spacing"
        '
        'paragraphToolStripMenuItem
        '
        Me.paragraphToolStripMenuItem.Text = "Paragraph..."
        '
        'cmsBottomBorder
        '
        Me.cmsBottomBorder.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsBottomBorderItems})
        '
        'cmsBottomBorderItems
        '
        Me.cmsBottomBorderItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.bottomBorderToolStripMenuItem, Me.topBorderToolStripMenuItem, Me.leftBorderToolStripMenuItem, Me.rightBorderToolStripMenuItem, Me.kryptonContextMenuSeparator6, Me.noBorderToolStripMenuItem, Me.allBordersToolStripMenuItem, Me.outsideBordersToolStripMenuItem, Me.insideBordersToolStripMenuItem, Me.kryptonContextMenuSeparator7, Me.insideHorizontalBorderToolStripMenuItem, Me.insideVerticalBorderToolStripMenuItem, Me.diagonalDownBorderToolStripMenuItem, Me.diagonalUpBorderToolStripMenuItem, Me.kryptonContextMenuSeparator8, Me.horizontalLineToolStripMenuItem, Me.kryptonContextMenuSeparator9, Me.drawTableToolStripMenuItem1, Me.viewGridlinesToolStripMenuItem, Me.bordersAndShadingToolStripMenuItem})
        '
        'bottomBorderToolStripMenuItem
        '
        Me.bottomBorderToolStripMenuItem.Text = "Bottom Border"
        '
        'topBorderToolStripMenuItem
        '
        Me.topBorderToolStripMenuItem.Text = "Top Border"
        '
        'leftBorderToolStripMenuItem
        '
        Me.leftBorderToolStripMenuItem.Text = "Left Border"
        '
        'rightBorderToolStripMenuItem
        '
        Me.rightBorderToolStripMenuItem.Text = "Right Border"
        '
        'noBorderToolStripMenuItem
        '
        Me.noBorderToolStripMenuItem.Text = "No Border"
        '
        'allBordersToolStripMenuItem
        '
        Me.allBordersToolStripMenuItem.Text = "All Borders"
        '
        'outsideBordersToolStripMenuItem
        '
        Me.outsideBordersToolStripMenuItem.Text = "Outside Borders"
        '
        'insideBordersToolStripMenuItem
        '
        Me.insideBordersToolStripMenuItem.Text = "Inside Borders"
        '
        'insideHorizontalBorderToolStripMenuItem
        '
        Me.insideHorizontalBorderToolStripMenuItem.Text = "Inside Horizontal Border"
        '
        'insideVerticalBorderToolStripMenuItem
        '
        Me.insideVerticalBorderToolStripMenuItem.Text = "Inside Vertical Border"
        '
        'diagonalDownBorderToolStripMenuItem
        '
        Me.diagonalDownBorderToolStripMenuItem.Text = "Diagonal Down Border"
        '
        'diagonalUpBorderToolStripMenuItem
        '
        Me.diagonalUpBorderToolStripMenuItem.Text = "Diagonal Up Border"
        '
        'horizontalLineToolStripMenuItem
        '
        Me.horizontalLineToolStripMenuItem.Text = "Horizontal Line"
        '
        'drawTableToolStripMenuItem1
        '
        Me.drawTableToolStripMenuItem1.Text = "Draw Table"
        '
        'viewGridlinesToolStripMenuItem
        '
        Me.viewGridlinesToolStripMenuItem.Text = "View Gridlines"
        '
        'bordersAndShadingToolStripMenuItem
        '
        Me.bordersAndShadingToolStripMenuItem.Text = "Borders and Shading..."
        '
        'cmsChangeStyles
        '
        Me.cmsChangeStyles.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsChangeStylesItems})
        '
        'cmsChangeStylesItems
        '
        Me.cmsChangeStylesItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.styleSetToolStripMenuItem, Me.colorsToolStripMenuItem, Me.fontsToolStripMenuItem, Me.kryptonContextMenuSeparator5, Me.setAsDefaultToolStripMenuItem})
        '
        'styleSetToolStripMenuItem
        '
        Me.styleSetToolStripMenuItem.Text = "Style Set"
        '
        'colorsToolStripMenuItem
        '
        Me.colorsToolStripMenuItem.Text = "Colors"
        '
        'fontsToolStripMenuItem
        '
        Me.fontsToolStripMenuItem.Text = "Fonts"
        '
        'setAsDefaultToolStripMenuItem
        '
        Me.setAsDefaultToolStripMenuItem.Text = "Set as Default"
        '
        'cmsQuickStyles
        '
        Me.cmsQuickStyles.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsQuickStylesItems})
        '
        'cmsQuickStylesItems
        '
        Me.cmsQuickStylesItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.saveSelectionAsNewStyleToolStripMenuItem, Me.clearFormattingToolStripMenuItem, Me.applyStylesToolStripMenuItem})
        '
        'saveSelectionAsNewStyleToolStripMenuItem
        '
        Me.saveSelectionAsNewStyleToolStripMenuItem.Text = "Save Selection as New Quick Style"
        '
        'clearFormattingToolStripMenuItem
        '
        Me.clearFormattingToolStripMenuItem.Text = "Clear Formatting"
        '
        'applyStylesToolStripMenuItem
        '
        Me.applyStylesToolStripMenuItem.Text = "Apply Styles..."
        '
        'cmsFind
        '
        Me.cmsFind.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsFindItems})
        '
        'cmsFindItems
        '
        Me.cmsFindItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.findToolStripMenuItem, Me.goToToolStripMenuItem})
        '
        'findToolStripMenuItem
        '
        Me.findToolStripMenuItem.Text = "Find..."
        '
        'goToToolStripMenuItem
        '
        Me.goToToolStripMenuItem.Text = "Go To..."
        '
        'cmsSelect
        '
        Me.cmsSelect.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmsSelectItems})
        '
        'cmsSelectItems
        '
        Me.cmsSelectItems.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.selectAllToolStripMenuItem, Me.selectObjectsToolStripMenuItem, Me.selectTextWithSimilarFormattingToolStripMenuItem})
        '
        'selectAllToolStripMenuItem
        '
        Me.selectAllToolStripMenuItem.Text = "Select All"
        '
        'selectObjectsToolStripMenuItem
        '
        Me.selectObjectsToolStripMenuItem.Text = "Select Objects"
        '
        'selectTextWithSimilarFormattingToolStripMenuItem
        '
        Me.selectTextWithSimilarFormattingToolStripMenuItem.Text = "Select Text with Similar Formatting"
        '
        'eDKRibbon
        '
        Me.eDKRibbon.AllowFormIntegrate = False
        Me.eDKRibbon.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.buttonSpecHelp})
        Me.eDKRibbon.InDesignHelperMode = True
        Me.eDKRibbon.Name = "eDKRibbon"
        Me.eDKRibbon.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.eDKRibbon.QATButtons.AddRange(New System.ComponentModel.Component() {Me.qatSave, Me.qatUndo, Me.qatRedo, Me.qatQuickPrint, Me.qatForward, Me.qatDelete})
        '
        'eDKRibbon.RibbonAppButton
        '
        Me.eDKRibbon.RibbonAppButton.AppButtonBaseColorDark = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.eDKRibbon.RibbonAppButton.AppButtonBaseColorLight = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.eDKRibbon.RibbonAppButton.AppButtonImage = My.Resources.Resources.dradaRioRound32
        Me.eDKRibbon.RibbonAppButton.AppButtonMenuItems.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.eDKCMItem1, Me.eDKCMItem2, Me.kryptonContextMenuSeparator11, Me.eDKCMItem3, Me.eDKCMItem4, Me.eDKCMItem5, Me.eDKCMItem6, Me.kryptonContextMenuSeparator13, Me.eDKCMItem7, Me.kryptonContextMenuSeparator12, Me.eDKCMItem8, Me.eDKCMItem9})
        Me.eDKRibbon.RibbonAppButton.AppButtonMinRecentSize = New System.Drawing.Size(300, 250)
        Me.eDKRibbon.RibbonAppButton.AppButtonRecentDocs.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonRecentDoc() {Me.eDKRRecentDoc1, Me.eDKRRecentDoc2, Me.eDKRRecentDoc3, Me.eDKRRecentDoc4, Me.eDKRRecentDoc5, Me.eDKRRecentDoc6, Me.eDKRRecentDoc7, Me.eDKRRecentDoc8})
        Me.eDKRibbon.RibbonAppButton.AppButtonSpecs.AddRange(New ComponentFactory.Krypton.Ribbon.ButtonSpecAppMenu() {Me.buttonSpecAppMenu1})
        Me.eDKRibbon.RibbonStrings.RecentDocuments = "Create New Outlook Item"
        Me.eDKRibbon.RibbonTabs.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab() {Me.TabMessage, Me.TabInsert, Me.TabOptions, Me.TabFormatText, Me.TabDeveloper})
        Me.eDKRibbon.SelectedTab = Me.TabMessage
        Me.eDKRibbon.Size = New System.Drawing.Size(1059, 115)
        Me.eDKRibbon.TabIndex = 0
        '
        'buttonSpecHelp
        '
        Me.buttonSpecHelp.Image = CType(resources.GetObject("buttonSpecHelp.Image"), System.Drawing.Image)
        Me.buttonSpecHelp.UniqueName = "E0D28D217A1E48CEE0D28D217A1E48CE"
        '
        'qatSave
        '
        Me.qatSave.Image = CType(resources.GetObject("qatSave.Image"), System.Drawing.Image)
        Me.qatSave.Text = "Project Data Save"
        '
        'qatUndo
        '
        Me.qatUndo.Image = CType(resources.GetObject("qatUndo.Image"), System.Drawing.Image)
        Me.qatUndo.Text = "Undo"
        '
        'qatRedo
        '
        Me.qatRedo.Image = CType(resources.GetObject("qatRedo.Image"), System.Drawing.Image)
        Me.qatRedo.Text = "Redo"
        '
        'qatQuickPrint
        '
        Me.qatQuickPrint.Image = CType(resources.GetObject("qatQuickPrint.Image"), System.Drawing.Image)
        Me.qatQuickPrint.Text = "Quick Print"
        '
        'qatForward
        '
        Me.qatForward.Image = CType(resources.GetObject("qatForward.Image"), System.Drawing.Image)
        Me.qatForward.Text = "Forward"
        Me.qatForward.Visible = False
        '
        'qatDelete
        '
        Me.qatDelete.Image = CType(resources.GetObject("qatDelete.Image"), System.Drawing.Image)
        Me.qatDelete.Text = "Delete"
        Me.qatDelete.Visible = False
        '
        'eDKCMItem1
        '
        Me.eDKCMItem1.Image = CType(resources.GetObject("eDKCMItem1.Image"), System.Drawing.Image)
        Me.eDKCMItem1.Text = "&New Mail Message"
        '
        'eDKCMItem2
        '
        Me.eDKCMItem2.Image = CType(resources.GetObject("eDKCMItem2.Image"), System.Drawing.Image)
        Me.eDKCMItem2.Text = "S&end"
        '
        'eDKCMItem3
        '
        Me.eDKCMItem3.Image = CType(resources.GetObject("eDKCMItem3.Image"), System.Drawing.Image)
        Me.eDKCMItem3.Text = "&Save"
        '
        'eDKCMItem4
        '
        Me.eDKCMItem4.Image = CType(resources.GetObject("eDKCMItem4.Image"), System.Drawing.Image)
        Me.eDKCMItem4.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.kryptonContextMenuItems1})
        Me.eDKCMItem4.SplitSubMenu = True
        Me.eDKCMItem4.Text = "Save &As"
        '
        'kryptonContextMenuItems1
        '
        Me.kryptonContextMenuItems1.ImageColumn = False
        Me.kryptonContextMenuItems1.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.kryptonContextMenuHeading1, Me.kryptonContextMenuItem10})
        Me.kryptonContextMenuItems1.StandardStyle = False
        '
        'kryptonContextMenuHeading1
        '
        Me.kryptonContextMenuHeading1.ExtraText = ""
        Me.kryptonContextMenuHeading1.Text = "Save in another format"
        '
        'kryptonContextMenuItem10
        '
        Me.kryptonContextMenuItem10.ExtraText = "Save a copy of the item to your computer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in one of several formats."
        Me.kryptonContextMenuItem10.Image = CType(resources.GetObject("kryptonContextMenuItem10.Image"), System.Drawing.Image)
        Me.kryptonContextMenuItem10.Text = "Save &As"
        '
        'eDKCMItem5
        '
        Me.eDKCMItem5.Image = CType(resources.GetObject("eDKCMItem5.Image"), System.Drawing.Image)
        Me.eDKCMItem5.Text = "&Delete"
        '
        'eDKCMItem6
        '
        Me.eDKCMItem6.Image = CType(resources.GetObject("eDKCMItem6.Image"), System.Drawing.Image)
        Me.eDKCMItem6.Text = "&Move"
        '
        'eDKCMItem7
        '
        Me.eDKCMItem7.Image = CType(resources.GetObject("eDKCMItem7.Image"), System.Drawing.Image)
        Me.eDKCMItem7.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.kryptonContextMenuItems2, Me.kryptonContextMenuSeparator15, Me.kryptonContextMenuItems3})
        Me.eDKCMItem7.SplitSubMenu = True
        Me.eDKCMItem7.Text = "&Print"
        '
        'kryptonContextMenuItems2
        '
        Me.kryptonContextMenuItems2.ImageColumn = False
        Me.kryptonContextMenuItems2.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.kryptonContextMenuHeading2, Me.kryptonContextMenuItem11, Me.kryptonContextMenuItem12, Me.kryptonContextMenuItem13, Me.kryptonContextMenuItem14})
        Me.kryptonContextMenuItems2.StandardStyle = False
        '
        'kryptonContextMenuHeading2
        '
        Me.kryptonContextMenuHeading2.ExtraText = ""
        Me.kryptonContextMenuHeading2.Text = "Preview and print"
        '
        'kryptonContextMenuItem11
        '
        Me.kryptonContextMenuItem11.ExtraText = "Select a printer, number of copies, and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "other printing options before printing."
        Me.kryptonContextMenuItem11.Image = CType(resources.GetObject("kryptonContextMenuItem11.Image"), System.Drawing.Image)
        Me.kryptonContextMenuItem11.Text = "&Print"
        '
        'kryptonContextMenuItem12
        '
        Me.kryptonContextMenuItem12.ExtraText = "Send the item directly to the default printer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "without making changes."
        Me.kryptonContextMenuItem12.Image = CType(resources.GetObject("kryptonContextMenuItem12.Image"), System.Drawing.Image)
        Me.kryptonContextMenuItem12.Text = "&Quick Print"
        '
        'kryptonContextMenuItem13
        '
        Me.kryptonContextMenuItem13.ExtraText = "Preview and make changes to pages before" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "printing."
        Me.kryptonContextMenuItem13.Image = CType(resources.GetObject("kryptonContextMenuItem13.Image"), System.Drawing.Image)
        Me.kryptonContextMenuItem13.Text = "Print Pre&view"
        '
        'kryptonContextMenuItem14
        '
        Me.kryptonContextMenuItem14.ExtraText = "Change how an item prints by creating" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your own print styles."
        Me.kryptonContextMenuItem14.Image = CType(resources.GetObject("kryptonContextMenuItem14.Image"), System.Drawing.Image)
        Me.kryptonContextMenuItem14.Text = "Define Print &Styles"
        '
        'kryptonContextMenuItems3
        '
        Me.kryptonContextMenuItems3.ImageColumn = False
        Me.kryptonContextMenuItems3.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.kryptonContextMenuHeading3, Me.kryptonContextMenuItem15})
        Me.kryptonContextMenuItems3.StandardStyle = False
        '
        'kryptonContextMenuHeading3
        '
        Me.kryptonContextMenuHeading3.ExtraText = ""
        Me.kryptonContextMenuHeading3.Text = "Page Setup"
        '
        'kryptonContextMenuItem15
        '
        Me.kryptonContextMenuItem15.Image = CType(resources.GetObject("kryptonContextMenuItem15.Image"), System.Drawing.Image)
        Me.kryptonContextMenuItem15.Text = "Memo Style"
        '
        'eDKCMItem8
        '
        Me.eDKCMItem8.Image = CType(resources.GetObject("eDKCMItem8.Image"), System.Drawing.Image)
        Me.eDKCMItem8.Text = "Pr&operties"
        '
        'eDKCMItem9
        '
        Me.eDKCMItem9.Image = CType(resources.GetObject("eDKCMItem9.Image"), System.Drawing.Image)
        Me.eDKCMItem9.Text = "&Close"
        '
        'eDKRRecentDoc1
        '
        Me.eDKRRecentDoc1.Text = "Mail Message"
        '
        'eDKRRecentDoc2
        '
        Me.eDKRRecentDoc2.Text = "Appointment"
        '
        'eDKRRecentDoc3
        '
        Me.eDKRRecentDoc3.Text = "Meeting Request"
        '
        'eDKRRecentDoc4
        '
        Me.eDKRRecentDoc4.Text = "Contact"
        '
        'eDKRRecentDoc5
        '
        Me.eDKRRecentDoc5.Text = "Distribution List"
        '
        'eDKRRecentDoc6
        '
        Me.eDKRRecentDoc6.Text = "Task"
        '
        'eDKRRecentDoc7
        '
        Me.eDKRRecentDoc7.Text = "Note"
        '
        'eDKRRecentDoc8
        '
        Me.eDKRRecentDoc8.Text = "Choose Form"
        '
        'buttonSpecAppMenu1
        '
        Me.buttonSpecAppMenu1.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.Standalone
        Me.buttonSpecAppMenu1.Text = "Editor Opt&ions"
        Me.buttonSpecAppMenu1.UniqueName = "79F5426EC683477979F5426EC6834779"
        '
        'TabMessage
        '
        Me.TabMessage.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.groupClipboard, Me.groupBasicText, Me.groupZoom})
        Me.TabMessage.KeyTip = "H"
        Me.TabMessage.Text = "Home"
        '
        'groupClipboard
        '
        Me.groupClipboard.AllowCollapsed = False
        Me.groupClipboard.Image = Nothing
        Me.groupClipboard.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.clipboard1, Me.clipboard2, Me.KryptonRibbonGroupLines3})
        Me.groupClipboard.KeyTipDialogLauncher = "FO"
        Me.groupClipboard.TextLine1 = "Clipboard"
        '
        'clipboard1
        '
        Me.clipboard1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.clipboardPaste})
        Me.clipboard1.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Large
        '
        'clipboardPaste
        '
        Me.clipboardPaste.ImageLarge = CType(resources.GetObject("clipboardPaste.ImageLarge"), System.Drawing.Image)
        Me.clipboardPaste.ImageSmall = CType(resources.GetObject("clipboardPaste.ImageSmall"), System.Drawing.Image)
        Me.clipboardPaste.KeyTip = "V"
        Me.clipboardPaste.KryptonContextMenu = Me.cmsPaste
        Me.clipboardPaste.TextLine1 = "Paste"
        '
        'clipboard2
        '
        Me.clipboard2.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.clipboardCut, Me.clipboardCopy, Me.clipboardFormatPainter})
        Me.clipboard2.MaximumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        '
        'clipboardCut
        '
        Me.clipboardCut.ImageLarge = Nothing
        Me.clipboardCut.ImageSmall = CType(resources.GetObject("clipboardCut.ImageSmall"), System.Drawing.Image)
        Me.clipboardCut.KeyTip = "X"
        Me.clipboardCut.TextLine1 = "Cut"
        '
        'clipboardCopy
        '
        Me.clipboardCopy.ImageLarge = Nothing
        Me.clipboardCopy.ImageSmall = CType(resources.GetObject("clipboardCopy.ImageSmall"), System.Drawing.Image)
        Me.clipboardCopy.KeyTip = "C"
        Me.clipboardCopy.TextLine1 = "Copy"
        '
        'clipboardFormatPainter
        '
        Me.clipboardFormatPainter.ImageLarge = Nothing
        Me.clipboardFormatPainter.ImageSmall = CType(resources.GetObject("clipboardFormatPainter.ImageSmall"), System.Drawing.Image)
        Me.clipboardFormatPainter.KeyTip = "FP"
        Me.clipboardFormatPainter.TextLine1 = "Format"
        Me.clipboardFormatPainter.TextLine2 = "Painter"
        '
        'KryptonRibbonGroupLines3
        '
        Me.KryptonRibbonGroupLines3.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.clipboardredo, Me.clipboardUndo})
        '
        'clipboardredo
        '
        Me.clipboardredo.ImageLarge = CType(resources.GetObject("clipboardredo.ImageLarge"), System.Drawing.Image)
        Me.clipboardredo.ImageSmall = CType(resources.GetObject("clipboardredo.ImageSmall"), System.Drawing.Image)
        Me.clipboardredo.TextLine1 = "Redo"
        '
        'clipboardUndo
        '
        Me.clipboardUndo.ImageLarge = CType(resources.GetObject("clipboardUndo.ImageLarge"), System.Drawing.Image)
        Me.clipboardUndo.ImageSmall = CType(resources.GetObject("clipboardUndo.ImageSmall"), System.Drawing.Image)
        Me.clipboardUndo.TextLine1 = "Undo"
        '
        'groupBasicText
        '
        Me.groupBasicText.Image = Nothing
        Me.groupBasicText.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.basicTextLines})
        Me.groupBasicText.KeyTipDialogLauncher = "FN"
        Me.groupBasicText.KeyTipGroup = "ZB"
        Me.groupBasicText.TextLine1 = "Basic"
        Me.groupBasicText.TextLine2 = "Text"
        '
        'basicTextLines
        '
        Me.basicTextLines.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.basicTextFont, Me.basicTextRubout, Me.basicTextStyle, Me.basicTextColors, Me.basicTextAlignment})
        '
        'basicTextFont
        '
        Me.basicTextFont.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.basicTextFontLarger, Me.basicTextFontSmaller})
        '
        'basicTextFontLarger
        '
        Me.basicTextFontLarger.ImageSmall = CType(resources.GetObject("basicTextFontLarger.ImageSmall"), System.Drawing.Image)
        Me.basicTextFontLarger.KeyTip = "FG"
        '
        'basicTextFontSmaller
        '
        Me.basicTextFontSmaller.ImageSmall = CType(resources.GetObject("basicTextFontSmaller.ImageSmall"), System.Drawing.Image)
        Me.basicTextFontSmaller.KeyTip = "FK"
        '
        'basicTextRubout
        '
        Me.basicTextRubout.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.basicTextRuboutButton})
        '
        'basicTextRuboutButton
        '
        Me.basicTextRuboutButton.ImageSmall = CType(resources.GetObject("basicTextRuboutButton.ImageSmall"), System.Drawing.Image)
        Me.basicTextRuboutButton.KeyTip = "E"
        '
        'basicTextStyle
        '
        Me.basicTextStyle.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.basicTextStyleBold, Me.basicTextStyleItalic, Me.basicTextStyleUnderline})
        '
        'basicTextStyleBold
        '
        Me.basicTextStyleBold.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.Check
        Me.basicTextStyleBold.ImageSmall = CType(resources.GetObject("basicTextStyleBold.ImageSmall"), System.Drawing.Image)
        Me.basicTextStyleBold.KeyTip = "1"
        '
        'basicTextStyleItalic
        '
        Me.basicTextStyleItalic.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.Check
        Me.basicTextStyleItalic.ImageSmall = CType(resources.GetObject("basicTextStyleItalic.ImageSmall"), System.Drawing.Image)
        Me.basicTextStyleItalic.KeyTip = "2"
        '
        'basicTextStyleUnderline
        '
        Me.basicTextStyleUnderline.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.Check
        Me.basicTextStyleUnderline.ImageSmall = CType(resources.GetObject("basicTextStyleUnderline.ImageSmall"), System.Drawing.Image)
        Me.basicTextStyleUnderline.KeyTip = "3"
        '
        'basicTextColors
        '
        Me.basicTextColors.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.basicTextColorBack, Me.basicTextColorText})
        '
        'basicTextColorBack
        '
        Me.basicTextColorBack.ImageSmall = CType(resources.GetObject("basicTextColorBack.ImageSmall"), System.Drawing.Image)
        Me.basicTextColorBack.KeyTip = "I"
        Me.basicTextColorBack.RecentColors = New System.Drawing.Color(-1) {}
        Me.basicTextColorBack.SchemeStandard = ComponentFactory.Krypton.Toolkit.ColorScheme.OfficeStandard
        Me.basicTextColorBack.SelectedColor = System.Drawing.Color.Yellow
        Me.basicTextColorBack.VisibleMoreColors = False
        Me.basicTextColorBack.VisibleThemes = False
        '
        'basicTextColorText
        '
        Me.basicTextColorText.ImageSmall = CType(resources.GetObject("basicTextColorText.ImageSmall"), System.Drawing.Image)
        Me.basicTextColorText.KeyTip = "FC"
        Me.basicTextColorText.RecentColors = New System.Drawing.Color(-1) {}
        Me.basicTextColorText.SelectedColor = System.Drawing.Color.Black
        Me.basicTextColorText.VisibleNoColor = False
        '
        'basicTextAlignment
        '
        Me.basicTextAlignment.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.basicTextAlignLeft, Me.basicTextAlignCenter, Me.basicTextAlignRight})
        '
        'basicTextAlignLeft
        '
        Me.basicTextAlignLeft.ImageSmall = CType(resources.GetObject("basicTextAlignLeft.ImageSmall"), System.Drawing.Image)
        Me.basicTextAlignLeft.KeyTip = "AL"
        '
        'basicTextAlignCenter
        '
        Me.basicTextAlignCenter.ImageSmall = CType(resources.GetObject("basicTextAlignCenter.ImageSmall"), System.Drawing.Image)
        Me.basicTextAlignCenter.KeyTip = "AC"
        '
        'basicTextAlignRight
        '
        Me.basicTextAlignRight.ImageSmall = CType(resources.GetObject("basicTextAlignRight.ImageSmall"), System.Drawing.Image)
        Me.basicTextAlignRight.KeyTip = "AR"
        '
        'groupZoom
        '
        Me.groupZoom.AllowCollapsed = False
        Me.groupZoom.DialogBoxLauncher = False
        Me.groupZoom.Image = Nothing
        Me.groupZoom.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.proofingTriple})
        Me.groupZoom.KeyTipGroup = "Q"
        Me.groupZoom.TextLine1 = "Zoom"
        '
        'proofingTriple
        '
        Me.proofingTriple.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.zoomMessageZoom, Me.zoomMessageZoomOut})
        Me.proofingTriple.MaximumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        Me.proofingTriple.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        '
        'zoomMessageZoom
        '
        Me.zoomMessageZoom.ImageLarge = CType(resources.GetObject("zoomMessageZoom.ImageLarge"), System.Drawing.Image)
        Me.zoomMessageZoom.ImageSmall = CType(resources.GetObject("zoomMessageZoom.ImageSmall"), System.Drawing.Image)
        Me.zoomMessageZoom.KeyTip = "Q"
        Me.zoomMessageZoom.TextLine1 = "Zoom In"
        '
        'zoomMessageZoomOut
        '
        Me.zoomMessageZoomOut.ImageLarge = CType(resources.GetObject("zoomMessageZoomOut.ImageLarge"), System.Drawing.Image)
        Me.zoomMessageZoomOut.ImageSmall = CType(resources.GetObject("zoomMessageZoomOut.ImageSmall"), System.Drawing.Image)
        Me.zoomMessageZoomOut.TextLine1 = "Zoom out"
        '
        'TabInsert
        '
        Me.TabInsert.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.groupInsertInclude, Me.groupInsertIllustrations, Me.groupLinks, Me.groupText, Me.groupSymbols})
        Me.TabInsert.KeyTip = "N"
        Me.TabInsert.Text = "Insert"
        '
        'groupInsertInclude
        '
        Me.groupInsertInclude.AllowCollapsed = False
        Me.groupInsertInclude.Image = Nothing
        Me.groupInsertInclude.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple5})
        Me.groupInsertInclude.KeyTipDialogLauncher = "AP"
        Me.groupInsertInclude.TextLine1 = "Include"
        '
        'kryptonRibbonGroupTriple5
        '
        Me.kryptonRibbonGroupTriple5.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.includeInsertCalendar})
        '
        'includeInsertCalendar
        '
        Me.includeInsertCalendar.ImageLarge = CType(resources.GetObject("includeInsertCalendar.ImageLarge"), System.Drawing.Image)
        Me.includeInsertCalendar.ImageSmall = CType(resources.GetObject("includeInsertCalendar.ImageSmall"), System.Drawing.Image)
        Me.includeInsertCalendar.KeyTip = "OC"
        Me.includeInsertCalendar.TextLine1 = "Calendar"
        '
        'groupInsertIllustrations
        '
        Me.groupInsertIllustrations.AllowCollapsed = False
        Me.groupInsertIllustrations.DialogBoxLauncher = False
        Me.groupInsertIllustrations.Image = Nothing
        Me.groupInsertIllustrations.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple6, Me.kryptonRibbonGroupTriple7})
        Me.groupInsertIllustrations.TextLine1 = "Illustrations"
        '
        'kryptonRibbonGroupTriple6
        '
        Me.kryptonRibbonGroupTriple6.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.illustrationsPicture, Me.illustrationsClipArt})
        Me.kryptonRibbonGroupTriple6.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Large
        '
        'illustrationsPicture
        '
        Me.illustrationsPicture.ImageLarge = CType(resources.GetObject("illustrationsPicture.ImageLarge"), System.Drawing.Image)
        Me.illustrationsPicture.ImageSmall = CType(resources.GetObject("illustrationsPicture.ImageSmall"), System.Drawing.Image)
        Me.illustrationsPicture.KeyTip = "P"
        Me.illustrationsPicture.TextLine1 = "Picture"
        '
        'illustrationsClipArt
        '
        Me.illustrationsClipArt.ImageLarge = CType(resources.GetObject("illustrationsClipArt.ImageLarge"), System.Drawing.Image)
        Me.illustrationsClipArt.ImageSmall = CType(resources.GetObject("illustrationsClipArt.ImageSmall"), System.Drawing.Image)
        Me.illustrationsClipArt.KeyTip = "F"
        Me.illustrationsClipArt.TextLine1 = "Clip"
        Me.illustrationsClipArt.TextLine2 = "Art"
        '
        'kryptonRibbonGroupTriple7
        '
        Me.kryptonRibbonGroupTriple7.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.illustrationsShapes, Me.illustrationsSmartArt, Me.illustrationsChart})
        '
        'illustrationsShapes
        '
        Me.illustrationsShapes.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.illustrationsShapes.ImageLarge = CType(resources.GetObject("illustrationsShapes.ImageLarge"), System.Drawing.Image)
        Me.illustrationsShapes.ImageSmall = CType(resources.GetObject("illustrationsShapes.ImageSmall"), System.Drawing.Image)
        Me.illustrationsShapes.KeyTip = "SH"
        Me.illustrationsShapes.KryptonContextMenu = Me.cmsShapes
        Me.illustrationsShapes.TextLine1 = "Shapes"
        '
        'illustrationsSmartArt
        '
        Me.illustrationsSmartArt.ImageLarge = CType(resources.GetObject("illustrationsSmartArt.ImageLarge"), System.Drawing.Image)
        Me.illustrationsSmartArt.ImageSmall = CType(resources.GetObject("illustrationsSmartArt.ImageSmall"), System.Drawing.Image)
        Me.illustrationsSmartArt.KeyTip = "M"
        Me.illustrationsSmartArt.TextLine1 = "SmartArt"
        '
        'illustrationsChart
        '
        Me.illustrationsChart.ImageLarge = CType(resources.GetObject("illustrationsChart.ImageLarge"), System.Drawing.Image)
        Me.illustrationsChart.ImageSmall = CType(resources.GetObject("illustrationsChart.ImageSmall"), System.Drawing.Image)
        Me.illustrationsChart.KeyTip = "C"
        Me.illustrationsChart.TextLine1 = "Chart"
        '
        'groupLinks
        '
        Me.groupLinks.DialogBoxLauncher = False
        Me.groupLinks.Image = Nothing
        Me.groupLinks.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple2})
        Me.groupLinks.KeyTipGroup = "ZL"
        Me.groupLinks.TextLine1 = "Links"
        '
        'kryptonRibbonGroupTriple2
        '
        Me.kryptonRibbonGroupTriple2.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.linksHyperlink})
        Me.kryptonRibbonGroupTriple2.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        '
        'linksHyperlink
        '
        Me.linksHyperlink.ImageLarge = CType(resources.GetObject("linksHyperlink.ImageLarge"), System.Drawing.Image)
        Me.linksHyperlink.ImageSmall = CType(resources.GetObject("linksHyperlink.ImageSmall"), System.Drawing.Image)
        Me.linksHyperlink.KeyTip = "I"
        Me.linksHyperlink.TextLine1 = "Hyperlink"
        '
        'groupText
        '
        Me.groupText.DialogBoxLauncher = False
        Me.groupText.Image = Nothing
        Me.groupText.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple8, Me.kryptonRibbonGroupTriple9})
        Me.groupText.KeyTipGroup = "ZT"
        Me.groupText.TextLine1 = "Text"
        '
        'kryptonRibbonGroupTriple8
        '
        Me.kryptonRibbonGroupTriple8.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.textTextBox, Me.textQuickParts, Me.textWordArt})
        Me.kryptonRibbonGroupTriple8.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        '
        'textTextBox
        '
        Me.textTextBox.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.textTextBox.ImageLarge = CType(resources.GetObject("textTextBox.ImageLarge"), System.Drawing.Image)
        Me.textTextBox.ImageSmall = CType(resources.GetObject("textTextBox.ImageSmall"), System.Drawing.Image)
        Me.textTextBox.KeyTip = "X"
        Me.textTextBox.KryptonContextMenu = Me.cmsTextBox
        Me.textTextBox.TextLine1 = "Text"
        Me.textTextBox.TextLine2 = "Box"
        '
        'textQuickParts
        '
        Me.textQuickParts.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.textQuickParts.ImageLarge = CType(resources.GetObject("textQuickParts.ImageLarge"), System.Drawing.Image)
        Me.textQuickParts.ImageSmall = CType(resources.GetObject("textQuickParts.ImageSmall"), System.Drawing.Image)
        Me.textQuickParts.KeyTip = "Q"
        Me.textQuickParts.KryptonContextMenu = Me.cmsQuickParts
        Me.textQuickParts.TextLine1 = "Quick"
        Me.textQuickParts.TextLine2 = "Parts"
        '
        'textWordArt
        '
        Me.textWordArt.ImageLarge = CType(resources.GetObject("textWordArt.ImageLarge"), System.Drawing.Image)
        Me.textWordArt.ImageSmall = CType(resources.GetObject("textWordArt.ImageSmall"), System.Drawing.Image)
        Me.textWordArt.KeyTip = "W"
        Me.textWordArt.TextLine1 = "WordArt"
        '
        'kryptonRibbonGroupTriple9
        '
        Me.kryptonRibbonGroupTriple9.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.textDropCap, Me.textDateAndTime, Me.textObject})
        Me.kryptonRibbonGroupTriple9.MaximumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        '
        'textDropCap
        '
        Me.textDropCap.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.textDropCap.ImageLarge = CType(resources.GetObject("textDropCap.ImageLarge"), System.Drawing.Image)
        Me.textDropCap.ImageSmall = CType(resources.GetObject("textDropCap.ImageSmall"), System.Drawing.Image)
        Me.textDropCap.KeyTip = "RC"
        Me.textDropCap.KryptonContextMenu = Me.cmsDropCap
        Me.textDropCap.TextLine1 = "Drop"
        Me.textDropCap.TextLine2 = "Cap"
        '
        'textDateAndTime
        '
        Me.textDateAndTime.ImageLarge = CType(resources.GetObject("textDateAndTime.ImageLarge"), System.Drawing.Image)
        Me.textDateAndTime.ImageSmall = CType(resources.GetObject("textDateAndTime.ImageSmall"), System.Drawing.Image)
        Me.textDateAndTime.KeyTip = "D"
        Me.textDateAndTime.TextLine1 = "Date &"
        Me.textDateAndTime.TextLine2 = "Time"
        '
        'textObject
        '
        Me.textObject.ImageLarge = CType(resources.GetObject("textObject.ImageLarge"), System.Drawing.Image)
        Me.textObject.ImageSmall = CType(resources.GetObject("textObject.ImageSmall"), System.Drawing.Image)
        Me.textObject.KeyTip = "J"
        Me.textObject.TextLine1 = "Object"
        '
        'groupSymbols
        '
        Me.groupSymbols.DialogBoxLauncher = False
        Me.groupSymbols.Image = Nothing
        Me.groupSymbols.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple1})
        Me.groupSymbols.KeyTipGroup = "ZS"
        Me.groupSymbols.TextLine1 = "Symbols"
        '
        'kryptonRibbonGroupTriple1
        '
        Me.kryptonRibbonGroupTriple1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.symbolsEquation, Me.symbolSymbol, Me.symbolHorizontalLine})
        Me.kryptonRibbonGroupTriple1.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        '
        'symbolsEquation
        '
        Me.symbolsEquation.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.symbolsEquation.ImageLarge = CType(resources.GetObject("symbolsEquation.ImageLarge"), System.Drawing.Image)
        Me.symbolsEquation.ImageSmall = CType(resources.GetObject("symbolsEquation.ImageSmall"), System.Drawing.Image)
        Me.symbolsEquation.KeyTip = "E"
        Me.symbolsEquation.KryptonContextMenu = Me.cmsEquation
        Me.symbolsEquation.TextLine1 = "Equation"
        '
        'symbolSymbol
        '
        Me.symbolSymbol.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.symbolSymbol.ImageLarge = CType(resources.GetObject("symbolSymbol.ImageLarge"), System.Drawing.Image)
        Me.symbolSymbol.ImageSmall = CType(resources.GetObject("symbolSymbol.ImageSmall"), System.Drawing.Image)
        Me.symbolSymbol.KeyTip = "U"
        Me.symbolSymbol.KryptonContextMenu = Me.cmsSymbol
        Me.symbolSymbol.TextLine1 = "Symbol"
        '
        'symbolHorizontalLine
        '
        Me.symbolHorizontalLine.ImageLarge = CType(resources.GetObject("symbolHorizontalLine.ImageLarge"), System.Drawing.Image)
        Me.symbolHorizontalLine.ImageSmall = CType(resources.GetObject("symbolHorizontalLine.ImageSmall"), System.Drawing.Image)
        Me.symbolHorizontalLine.KeyTip = "H"
        Me.symbolHorizontalLine.TextLine1 = "Horizontal"
        Me.symbolHorizontalLine.TextLine2 = "Line"
        '
        'TabOptions
        '
        Me.TabOptions.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.groupOptionsThemes})
        Me.TabOptions.KeyTip = "P"
        Me.TabOptions.Text = "Options"
        '
        'groupOptionsThemes
        '
        Me.groupOptionsThemes.DialogBoxLauncher = False
        Me.groupOptionsThemes.Image = Nothing
        Me.groupOptionsThemes.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple10, Me.kryptonRibbonGroupTriple11, Me.kryptonRibbonGroupSeparator1, Me.kryptonRibbonGroupTriple12})
        Me.groupOptionsThemes.KeyTipGroup = "ZT"
        Me.groupOptionsThemes.TextLine1 = "Themes"
        '
        'kryptonRibbonGroupTriple10
        '
        Me.kryptonRibbonGroupTriple10.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.themesTheme})
        Me.kryptonRibbonGroupTriple10.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Large
        '
        'themesTheme
        '
        Me.themesTheme.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.themesTheme.ImageLarge = CType(resources.GetObject("themesTheme.ImageLarge"), System.Drawing.Image)
        Me.themesTheme.ImageSmall = CType(resources.GetObject("themesTheme.ImageSmall"), System.Drawing.Image)
        Me.themesTheme.KeyTip = "TH"
        Me.themesTheme.KryptonContextMenu = Me.cmsThemes
        Me.themesTheme.TextLine1 = "Themes"
        '
        'kryptonRibbonGroupTriple11
        '
        Me.kryptonRibbonGroupTriple11.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.themesColors, Me.themesFonts, Me.themesEffects})
        Me.kryptonRibbonGroupTriple11.MaximumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        '
        'themesColors
        '
        Me.themesColors.ImageLarge = CType(resources.GetObject("themesColors.ImageLarge"), System.Drawing.Image)
        Me.themesColors.ImageSmall = CType(resources.GetObject("themesColors.ImageSmall"), System.Drawing.Image)
        Me.themesColors.KeyTip = "TC"
        Me.themesColors.TextLine1 = "Colors"
        '
        'themesFonts
        '
        Me.themesFonts.ImageLarge = CType(resources.GetObject("themesFonts.ImageLarge"), System.Drawing.Image)
        Me.themesFonts.ImageSmall = CType(resources.GetObject("themesFonts.ImageSmall"), System.Drawing.Image)
        Me.themesFonts.KeyTip = "TF"
        Me.themesFonts.TextLine1 = "Fonts"
        '
        'themesEffects
        '
        Me.themesEffects.ImageLarge = CType(resources.GetObject("themesEffects.ImageLarge"), System.Drawing.Image)
        Me.themesEffects.ImageSmall = CType(resources.GetObject("themesEffects.ImageSmall"), System.Drawing.Image)
        Me.themesEffects.KeyTip = "TE"
        Me.themesEffects.TextLine1 = "Effects"
        '
        'kryptonRibbonGroupTriple12
        '
        Me.kryptonRibbonGroupTriple12.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.themesPageColor})
        Me.kryptonRibbonGroupTriple12.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Large
        '
        'themesPageColor
        '
        Me.themesPageColor.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.themesPageColor.ImageLarge = CType(resources.GetObject("themesPageColor.ImageLarge"), System.Drawing.Image)
        Me.themesPageColor.ImageSmall = CType(resources.GetObject("themesPageColor.ImageSmall"), System.Drawing.Image)
        Me.themesPageColor.KeyTip = "PC"
        Me.themesPageColor.KryptonContextMenu = Me.cmsPageColor
        Me.themesPageColor.TextLine1 = "Page"
        Me.themesPageColor.TextLine2 = "Color"
        '
        'TabFormatText
        '
        Me.TabFormatText.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.groupFormatClipboard, Me.groupFormatFont, Me.groupFormatParagraph, Me.groupFormatStyles, Me.groupFormatZoom, Me.groupFormatEditing})
        Me.TabFormatText.KeyTip = "O"
        Me.TabFormatText.Text = "Format Text"
        '
        'groupFormatClipboard
        '
        Me.groupFormatClipboard.AllowCollapsed = False
        Me.groupFormatClipboard.Image = Nothing
        Me.groupFormatClipboard.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple17, Me.kryptonRibbonGroupTriple18})
        Me.groupFormatClipboard.KeyTipDialogLauncher = "FO"
        Me.groupFormatClipboard.TextLine1 = "Clipboard"
        '
        'kryptonRibbonGroupTriple17
        '
        Me.kryptonRibbonGroupTriple17.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.formatClipboardPaste})
        Me.kryptonRibbonGroupTriple17.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Large
        '
        'formatClipboardPaste
        '
        Me.formatClipboardPaste.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.Split
        Me.formatClipboardPaste.ImageLarge = CType(resources.GetObject("formatClipboardPaste.ImageLarge"), System.Drawing.Image)
        Me.formatClipboardPaste.ImageSmall = CType(resources.GetObject("formatClipboardPaste.ImageSmall"), System.Drawing.Image)
        Me.formatClipboardPaste.KeyTip = "V"
        Me.formatClipboardPaste.KryptonContextMenu = Me.cmsPaste
        Me.formatClipboardPaste.TextLine1 = "Paste"
        '
        'kryptonRibbonGroupTriple18
        '
        Me.kryptonRibbonGroupTriple18.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.formatClipboardCut, Me.formatClipboardCopy, Me.formatClipboardFormatPainter})
        Me.kryptonRibbonGroupTriple18.MaximumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        '
        'formatClipboardCut
        '
        Me.formatClipboardCut.ImageLarge = CType(resources.GetObject("formatClipboardCut.ImageLarge"), System.Drawing.Image)
        Me.formatClipboardCut.ImageSmall = CType(resources.GetObject("formatClipboardCut.ImageSmall"), System.Drawing.Image)
        Me.formatClipboardCut.KeyTip = "X"
        Me.formatClipboardCut.TextLine1 = "Cut"
        '
        'formatClipboardCopy
        '
        Me.formatClipboardCopy.ImageLarge = CType(resources.GetObject("formatClipboardCopy.ImageLarge"), System.Drawing.Image)
        Me.formatClipboardCopy.ImageSmall = CType(resources.GetObject("formatClipboardCopy.ImageSmall"), System.Drawing.Image)
        Me.formatClipboardCopy.KeyTip = "C"
        Me.formatClipboardCopy.TextLine1 = "Copy"
        '
        'formatClipboardFormatPainter
        '
        Me.formatClipboardFormatPainter.ImageLarge = CType(resources.GetObject("formatClipboardFormatPainter.ImageLarge"), System.Drawing.Image)
        Me.formatClipboardFormatPainter.ImageSmall = CType(resources.GetObject("formatClipboardFormatPainter.ImageSmall"), System.Drawing.Image)
        Me.formatClipboardFormatPainter.KeyTip = "FP"
        Me.formatClipboardFormatPainter.TextLine1 = "Format"
        Me.formatClipboardFormatPainter.TextLine2 = "Painter"
        '
        'groupFormatFont
        '
        Me.groupFormatFont.Image = Nothing
        Me.groupFormatFont.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupLines1})
        Me.groupFormatFont.KeyTipDialogLauncher = "FN"
        Me.groupFormatFont.KeyTipGroup = "ZF"
        Me.groupFormatFont.TextLine1 = "Font"
        '
        'kryptonRibbonGroupLines1
        '
        Me.kryptonRibbonGroupLines1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.kryptonRibbonGroupCluster1, Me.kryptonRibbonGroupCluster2, Me.kryptonRibbonGroupCluster4, Me.kryptonRibbonGroupCluster3})
        '
        'kryptonRibbonGroupCluster1
        '
        Me.kryptonRibbonGroupCluster1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontGrowFont, Me.fontShrinkFont})
        '
        'fontGrowFont
        '
        Me.fontGrowFont.ImageSmall = CType(resources.GetObject("fontGrowFont.ImageSmall"), System.Drawing.Image)
        Me.fontGrowFont.KeyTip = "FG"
        '
        'fontShrinkFont
        '
        Me.fontShrinkFont.ImageSmall = CType(resources.GetObject("fontShrinkFont.ImageSmall"), System.Drawing.Image)
        Me.fontShrinkFont.KeyTip = "FK"
        '
        'kryptonRibbonGroupCluster2
        '
        Me.kryptonRibbonGroupCluster2.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontTextClear})
        '
        'fontTextClear
        '
        Me.fontTextClear.ImageSmall = CType(resources.GetObject("fontTextClear.ImageSmall"), System.Drawing.Image)
        Me.fontTextClear.KeyTip = "E"
        '
        'kryptonRibbonGroupCluster4
        '
        Me.kryptonRibbonGroupCluster4.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontTextBackColor, Me.textFontColor})
        '
        'fontTextBackColor
        '
        Me.fontTextBackColor.ImageSmall = CType(resources.GetObject("fontTextBackColor.ImageSmall"), System.Drawing.Image)
        Me.fontTextBackColor.KeyTip = "I"
        '
        'textFontColor
        '
        Me.textFontColor.ImageSmall = CType(resources.GetObject("textFontColor.ImageSmall"), System.Drawing.Image)
        Me.textFontColor.KeyTip = "FC"
        '
        'kryptonRibbonGroupCluster3
        '
        Me.kryptonRibbonGroupCluster3.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontBold, Me.fontItalic, Me.fontUnderline, Me.fontStrikethrough, Me.fontSubscript, Me.fontSuperscript, Me.fontChangeCase})
        '
        'fontBold
        '
        Me.fontBold.ImageSmall = CType(resources.GetObject("fontBold.ImageSmall"), System.Drawing.Image)
        Me.fontBold.KeyTip = "1"
        '
        'fontItalic
        '
        Me.fontItalic.ImageSmall = CType(resources.GetObject("fontItalic.ImageSmall"), System.Drawing.Image)
        Me.fontItalic.KeyTip = "2"
        '
        'fontUnderline
        '
        Me.fontUnderline.ImageSmall = CType(resources.GetObject("fontUnderline.ImageSmall"), System.Drawing.Image)
        Me.fontUnderline.KeyTip = "3"
        '
        'fontStrikethrough
        '
        Me.fontStrikethrough.ImageSmall = CType(resources.GetObject("fontStrikethrough.ImageSmall"), System.Drawing.Image)
        Me.fontStrikethrough.KeyTip = "4"
        '
        'fontSubscript
        '
        Me.fontSubscript.ImageSmall = CType(resources.GetObject("fontSubscript.ImageSmall"), System.Drawing.Image)
        Me.fontSubscript.KeyTip = "5"
        '
        'fontSuperscript
        '
        Me.fontSuperscript.ImageSmall = CType(resources.GetObject("fontSuperscript.ImageSmall"), System.Drawing.Image)
        Me.fontSuperscript.KeyTip = "6"
        '
        'fontChangeCase
        '
        Me.fontChangeCase.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.fontChangeCase.ImageSmall = CType(resources.GetObject("fontChangeCase.ImageSmall"), System.Drawing.Image)
        Me.fontChangeCase.KeyTip = "7"
        Me.fontChangeCase.KryptonContextMenu = Me.cmsChangeCase
        '
        'groupFormatParagraph
        '
        Me.groupFormatParagraph.Image = Nothing
        Me.groupFormatParagraph.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupLines2})
        Me.groupFormatParagraph.KeyTipDialogLauncher = "PG"
        Me.groupFormatParagraph.KeyTipGroup = "ZP"
        Me.groupFormatParagraph.TextLine1 = "Paragraph"
        '
        'kryptonRibbonGroupLines2
        '
        Me.kryptonRibbonGroupLines2.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.kryptonRibbonGroupCluster6, Me.kryptonRibbonGroupCluster7, Me.kryptonRibbonGroupCluster8, Me.kryptonRibbonGroupCluster9, Me.kryptonRibbonGroupCluster10, Me.kryptonRibbonGroupCluster11})
        '
        'kryptonRibbonGroupCluster6
        '
        Me.kryptonRibbonGroupCluster6.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontDecreaseIndent, Me.fontIncreaseIndent})
        '
        'fontDecreaseIndent
        '
        Me.fontDecreaseIndent.ImageSmall = CType(resources.GetObject("fontDecreaseIndent.ImageSmall"), System.Drawing.Image)
        Me.fontDecreaseIndent.KeyTip = "AO"
        '
        'fontIncreaseIndent
        '
        Me.fontIncreaseIndent.ImageSmall = CType(resources.GetObject("fontIncreaseIndent.ImageSmall"), System.Drawing.Image)
        Me.fontIncreaseIndent.KeyTip = "AI"
        '
        'kryptonRibbonGroupCluster7
        '
        Me.kryptonRibbonGroupCluster7.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontSort})
        '
        'fontSort
        '
        Me.fontSort.ImageSmall = CType(resources.GetObject("fontSort.ImageSmall"), System.Drawing.Image)
        Me.fontSort.KeyTip = "SO"
        '
        'kryptonRibbonGroupCluster8
        '
        Me.kryptonRibbonGroupCluster8.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontMarkers})
        '
        'fontMarkers
        '
        Me.fontMarkers.ImageSmall = CType(resources.GetObject("fontMarkers.ImageSmall"), System.Drawing.Image)
        Me.fontMarkers.KeyTip = "8"
        '
        'kryptonRibbonGroupCluster9
        '
        Me.kryptonRibbonGroupCluster9.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontJustifyLeft, Me.fontJustifyCenter, Me.fontJustifyRight, Me.fontJustify})
        '
        'fontJustifyLeft
        '
        Me.fontJustifyLeft.ImageSmall = CType(resources.GetObject("fontJustifyLeft.ImageSmall"), System.Drawing.Image)
        Me.fontJustifyLeft.KeyTip = "AL"
        '
        'fontJustifyCenter
        '
        Me.fontJustifyCenter.ImageSmall = CType(resources.GetObject("fontJustifyCenter.ImageSmall"), System.Drawing.Image)
        Me.fontJustifyCenter.KeyTip = "AC"
        '
        'fontJustifyRight
        '
        Me.fontJustifyRight.ImageSmall = CType(resources.GetObject("fontJustifyRight.ImageSmall"), System.Drawing.Image)
        Me.fontJustifyRight.KeyTip = "AR"
        '
        'fontJustify
        '
        Me.fontJustify.ImageSmall = CType(resources.GetObject("fontJustify.ImageSmall"), System.Drawing.Image)
        Me.fontJustify.KeyTip = "AJ"
        '
        'kryptonRibbonGroupCluster10
        '
        Me.kryptonRibbonGroupCluster10.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontSpacing})
        '
        'fontSpacing
        '
        Me.fontSpacing.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.fontSpacing.ImageSmall = CType(resources.GetObject("fontSpacing.ImageSmall"), System.Drawing.Image)
        Me.fontSpacing.KeyTip = "K"
        Me.fontSpacing.KryptonContextMenu = Me.cmsSpacing
        '
        'kryptonRibbonGroupCluster11
        '
        Me.kryptonRibbonGroupCluster11.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.fontShading, Me.fontBottomBorder})
        '
        'fontShading
        '
        Me.fontShading.ImageSmall = CType(resources.GetObject("fontShading.ImageSmall"), System.Drawing.Image)
        Me.fontShading.KeyTip = "H"
        '
        'fontBottomBorder
        '
        Me.fontBottomBorder.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.Split
        Me.fontBottomBorder.ImageSmall = CType(resources.GetObject("fontBottomBorder.ImageSmall"), System.Drawing.Image)
        Me.fontBottomBorder.KryptonContextMenu = Me.cmsBottomBorder
        '
        'groupFormatStyles
        '
        Me.groupFormatStyles.AllowCollapsed = False
        Me.groupFormatStyles.Image = Nothing
        Me.groupFormatStyles.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple19})
        Me.groupFormatStyles.KeyTipDialogLauncher = "FY"
        Me.groupFormatStyles.TextLine1 = "Styles"
        '
        'kryptonRibbonGroupTriple19
        '
        Me.kryptonRibbonGroupTriple19.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.stylesChangeStyles})
        Me.kryptonRibbonGroupTriple19.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Large
        '
        'stylesChangeStyles
        '
        Me.stylesChangeStyles.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.stylesChangeStyles.ImageLarge = CType(resources.GetObject("stylesChangeStyles.ImageLarge"), System.Drawing.Image)
        Me.stylesChangeStyles.ImageSmall = CType(resources.GetObject("stylesChangeStyles.ImageSmall"), System.Drawing.Image)
        Me.stylesChangeStyles.KeyTip = "G"
        Me.stylesChangeStyles.KryptonContextMenu = Me.cmsChangeStyles
        Me.stylesChangeStyles.TextLine1 = "Change"
        Me.stylesChangeStyles.TextLine2 = "Styles"
        '
        'groupFormatZoom
        '
        Me.groupFormatZoom.AllowCollapsed = False
        Me.groupFormatZoom.DialogBoxLauncher = False
        Me.groupFormatZoom.Image = Nothing
        Me.groupFormatZoom.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple20})
        Me.groupFormatZoom.TextLine1 = "Zoom"
        '
        'kryptonRibbonGroupTriple20
        '
        Me.kryptonRibbonGroupTriple20.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.zoomZoom})
        Me.kryptonRibbonGroupTriple20.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Large
        '
        'zoomZoom
        '
        Me.zoomZoom.ImageLarge = CType(resources.GetObject("zoomZoom.ImageLarge"), System.Drawing.Image)
        Me.zoomZoom.ImageSmall = CType(resources.GetObject("zoomZoom.ImageSmall"), System.Drawing.Image)
        Me.zoomZoom.KeyTip = "Q"
        Me.zoomZoom.TextLine1 = "Zoom"
        '
        'groupFormatEditing
        '
        Me.groupFormatEditing.DialogBoxLauncher = False
        Me.groupFormatEditing.Image = Nothing
        Me.groupFormatEditing.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.kryptonRibbonGroupTriple21})
        Me.groupFormatEditing.KeyTipGroup = "ZN"
        Me.groupFormatEditing.TextLine1 = "Editing"
        '
        'kryptonRibbonGroupTriple21
        '
        Me.kryptonRibbonGroupTriple21.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.kryptonRibbonGroupButton4, Me.kryptonRibbonGroupButton5, Me.kryptonRibbonGroupButton6})
        Me.kryptonRibbonGroupTriple21.MaximumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        Me.kryptonRibbonGroupTriple21.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Medium
        '
        'kryptonRibbonGroupButton4
        '
        Me.kryptonRibbonGroupButton4.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.Split
        Me.kryptonRibbonGroupButton4.ImageLarge = CType(resources.GetObject("kryptonRibbonGroupButton4.ImageLarge"), System.Drawing.Image)
        Me.kryptonRibbonGroupButton4.ImageSmall = CType(resources.GetObject("kryptonRibbonGroupButton4.ImageSmall"), System.Drawing.Image)
        Me.kryptonRibbonGroupButton4.KeyTip = "FD"
        Me.kryptonRibbonGroupButton4.KryptonContextMenu = Me.cmsFind
        Me.kryptonRibbonGroupButton4.TextLine1 = "Find"
        '
        'kryptonRibbonGroupButton5
        '
        Me.kryptonRibbonGroupButton5.ImageLarge = CType(resources.GetObject("kryptonRibbonGroupButton5.ImageLarge"), System.Drawing.Image)
        Me.kryptonRibbonGroupButton5.ImageSmall = CType(resources.GetObject("kryptonRibbonGroupButton5.ImageSmall"), System.Drawing.Image)
        Me.kryptonRibbonGroupButton5.KeyTip = "R"
        Me.kryptonRibbonGroupButton5.TextLine1 = "Replace"
        '
        'kryptonRibbonGroupButton6
        '
        Me.kryptonRibbonGroupButton6.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.kryptonRibbonGroupButton6.ImageLarge = CType(resources.GetObject("kryptonRibbonGroupButton6.ImageLarge"), System.Drawing.Image)
        Me.kryptonRibbonGroupButton6.ImageSmall = CType(resources.GetObject("kryptonRibbonGroupButton6.ImageSmall"), System.Drawing.Image)
        Me.kryptonRibbonGroupButton6.KeyTip = "SL"
        Me.kryptonRibbonGroupButton6.KryptonContextMenu = Me.cmsSelect
        Me.kryptonRibbonGroupButton6.TextLine1 = "Select"
        '
        'TabDeveloper
        '
        Me.TabDeveloper.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.developerCode, Me.developerForm})
        Me.TabDeveloper.KeyTip = "L"
        Me.TabDeveloper.Text = "Developer"
        '
        'developerCode
        '
        Me.developerCode.AllowCollapsed = False
        Me.developerCode.DialogBoxLauncher = False
        Me.developerCode.Image = Nothing
        Me.developerCode.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.developerCodeTriple})
        Me.developerCode.TextLine1 = "Code"
        '
        'developerCodeTriple
        '
        Me.developerCodeTriple.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.developerCodeVB, Me.developerCodeMacros})
        Me.developerCodeTriple.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Large
        '
        'developerCodeVB
        '
        Me.developerCodeVB.ImageLarge = CType(resources.GetObject("developerCodeVB.ImageLarge"), System.Drawing.Image)
        Me.developerCodeVB.ImageSmall = CType(resources.GetObject("developerCodeVB.ImageSmall"), System.Drawing.Image)
        Me.developerCodeVB.KeyTip = "V"
        Me.developerCodeVB.TextLine1 = "Visual"
        Me.developerCodeVB.TextLine2 = "Basic"
        '
        'developerCodeMacros
        '
        Me.developerCodeMacros.ImageLarge = CType(resources.GetObject("developerCodeMacros.ImageLarge"), System.Drawing.Image)
        Me.developerCodeMacros.ImageSmall = CType(resources.GetObject("developerCodeMacros.ImageSmall"), System.Drawing.Image)
        Me.developerCodeMacros.KeyTip = "PM"
        Me.developerCodeMacros.TextLine1 = "Macros"
        '
        'developerForm
        '
        Me.developerForm.AllowCollapsed = False
        Me.developerForm.DialogBoxLauncher = False
        Me.developerForm.Image = Nothing
        Me.developerForm.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.developerFormTriple})
        Me.developerForm.TextLine1 = "Form"
        '
        'developerFormTriple
        '
        Me.developerFormTriple.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.developerFormDesignThis, Me.developerFormDesignA, Me.developerFormPublish})
        Me.developerFormTriple.MinimumSize = ComponentFactory.Krypton.Ribbon.GroupItemSize.Large
        '
        'developerFormDesignThis
        '
        Me.developerFormDesignThis.ImageLarge = CType(resources.GetObject("developerFormDesignThis.ImageLarge"), System.Drawing.Image)
        Me.developerFormDesignThis.ImageSmall = CType(resources.GetObject("developerFormDesignThis.ImageSmall"), System.Drawing.Image)
        Me.developerFormDesignThis.KeyTip = "D"
        Me.developerFormDesignThis.TextLine1 = "Design"
        Me.developerFormDesignThis.TextLine2 = "This Form"
        '
        'developerFormDesignA
        '
        Me.developerFormDesignA.ImageLarge = CType(resources.GetObject("developerFormDesignA.ImageLarge"), System.Drawing.Image)
        Me.developerFormDesignA.ImageSmall = CType(resources.GetObject("developerFormDesignA.ImageSmall"), System.Drawing.Image)
        Me.developerFormDesignA.KeyTip = "O"
        Me.developerFormDesignA.TextLine1 = "Design"
        Me.developerFormDesignA.TextLine2 = "a Form"
        '
        'developerFormPublish
        '
        Me.developerFormPublish.ButtonType = ComponentFactory.Krypton.Ribbon.GroupButtonType.DropDown
        Me.developerFormPublish.ImageLarge = CType(resources.GetObject("developerFormPublish.ImageLarge"), System.Drawing.Image)
        Me.developerFormPublish.ImageSmall = CType(resources.GetObject("developerFormPublish.ImageSmall"), System.Drawing.Image)
        Me.developerFormPublish.KryptonContextMenu = Me.cmsFormPublish
        Me.developerFormPublish.TextLine1 = "Publish"
        '
        'todayToolStripMenuItem
        '
        Me.todayToolStripMenuItem.Text = "Today"
        '
        'tomorrowToolStripMenuItem
        '
        Me.tomorrowToolStripMenuItem.Text = "Tomorrow"
        '
        'thisWeekToolStripMenuItem
        '
        Me.thisWeekToolStripMenuItem.Text = "This Week"
        '
        'nextWeekToolStripMenuItem
        '
        Me.nextWeekToolStripMenuItem.Text = "Next Week"
        '
        'noDateToolStripMenuItem
        '
        Me.noDateToolStripMenuItem.Text = "No Date"
        '
        'customToolStripMenuItem
        '
        Me.customToolStripMenuItem.Text = "Custom..."
        '
        'addReminderToolStripMenuItem
        '
        Me.addReminderToolStripMenuItem.Text = "Add Reminder..."
        '
        'eDFormulaeBox
        '
        Me.eDFormulaeBox.AcceptsTab = True
        Me.eDFormulaeBox.AutoSize = True
        Me.eDFormulaeBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.eDFormulaeBox.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eDFormulaeBox.Location = New System.Drawing.Point(0, 115)
        Me.eDFormulaeBox.Name = "eDFormulaeBox"
        Me.eDFormulaeBox.Size = New System.Drawing.Size(1059, 25)
        Me.eDFormulaeBox.TabIndex = 7
        Me.eDFormulaeBox.Text = ""
        '
        'eDStatusStrip
        '
        Me.eDStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.eDSSLabel, Me.eDSSRangeInfo})
        Me.eDStatusStrip.Location = New System.Drawing.Point(0, 444)
        Me.eDStatusStrip.Name = "eDStatusStrip"
        Me.eDStatusStrip.Size = New System.Drawing.Size(1059, 22)
        Me.eDStatusStrip.TabIndex = 11
        Me.eDStatusStrip.Text = "statusStrip1"
        '
        'eDSSLabel
        '
        Me.eDSSLabel.Name = "eDSSLabel"
        Me.eDSSLabel.Size = New System.Drawing.Size(784, 17)
        Me.eDSSLabel.Spring = True
        Me.eDSSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eDSSRangeInfo
        '
        Me.eDSSRangeInfo.AutoSize = False
        Me.eDSSRangeInfo.Name = "eDSSRangeInfo"
        Me.eDSSRangeInfo.Size = New System.Drawing.Size(260, 17)
        Me.eDSSRangeInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'eDSpreadSheet
        '
        Me.eDSpreadSheet.BackColor = System.Drawing.Color.White
        Me.eDSpreadSheet.ColumnHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Cursor = System.Windows.Forms.Cursors.Default
        Me.eDSpreadSheet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.eDSpreadSheet.LeadHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Location = New System.Drawing.Point(0, 140)
        Me.eDSpreadSheet.Name = "eDSpreadSheet"
        Me.eDSpreadSheet.RowHeaderContextMenuStrip = Nothing
        Me.eDSpreadSheet.Script = Nothing
        Me.eDSpreadSheet.SheetTabContextMenuStrip = Nothing
        Me.eDSpreadSheet.SheetTabNewButtonVisible = True
        Me.eDSpreadSheet.SheetTabVisible = True
        Me.eDSpreadSheet.SheetTabWidth = 60
        Me.eDSpreadSheet.ShowScrollEndSpacing = True
        Me.eDSpreadSheet.Size = New System.Drawing.Size(1059, 304)
        Me.eDSpreadSheet.TabIndex = 12
        Me.eDSpreadSheet.Text = "eDSpreadSheet"
        '
        'eDeExcel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 466)
        Me.Controls.Add(Me.eDSpreadSheet)
        Me.Controls.Add(Me.eDStatusStrip)
        Me.Controls.Add(Me.eDFormulaeBox)
        Me.Controls.Add(Me.eDKRibbon)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "eDeExcel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Border.Rounding = 0
        Me.StateCommon.Header.Content.LongText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.StateCommon.Header.Content.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Text = "eDSpreadSheet"
        Me.TextExtra = ""
        CType(Me.eDKRibbon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.eDStatusStrip.ResumeLayout(False)
        Me.eDStatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

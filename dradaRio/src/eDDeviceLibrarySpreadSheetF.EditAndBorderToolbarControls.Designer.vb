Partial Class eDDeviceLibrarySpreadSheetF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private WithEvents eDTSBCopy As System.Windows.Forms.ToolStripButton
    Private WithEvents eDTSBCut As System.Windows.Forms.ToolStripButton
    Private WithEvents eDTSBPaste As System.Windows.Forms.ToolStripButton
    Private WithEvents eDTSBStyle As System.Windows.Forms.ToolStripButton
    Private WithEvents eDTSBS2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents eDTSBUnDo As System.Windows.Forms.ToolStripButton
    Private WithEvents eDTSBReDo As System.Windows.Forms.ToolStripButton
    Private WithEvents eDTSBS3 As System.Windows.Forms.ToolStripSeparator

    Private WithEvents eDTSBOutLine As System.Windows.Forms.ToolStripSplitButton
    Private WithEvents eDTSBOutLineSolid As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBOutLineBold As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBOutLineDotted As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBOutLineDashed As System.Windows.Forms.ToolStripMenuItem

    Private WithEvents eDTSBInSideLine As System.Windows.Forms.ToolStripSplitButton
    Private WithEvents eDTSBInSideLineSolid As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBInSideLineBold As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBInSideLineDotted As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBInSideLineDashed As System.Windows.Forms.ToolStripMenuItem

    Private WithEvents eDTSBAllLine As System.Windows.Forms.ToolStripSplitButton
    Private WithEvents eDTSBAllLineSolid As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBAllLineBold As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBAllLineDotted As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBAllLineDashed As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBAllLineNone As System.Windows.Forms.ToolStripButton
    Private WithEvents eDTSBS4 As System.Windows.Forms.ToolStripSeparator

    Private WithEvents eDTSBTopBottom As System.Windows.Forms.ToolStripSplitButton
    Private WithEvents eDTSBTopBottomSolid As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBTopBottomBold As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBTopBottomDotted As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBTopBottomDash As System.Windows.Forms.ToolStripMenuItem

    Private WithEvents eDTSBLeftRight As System.Windows.Forms.ToolStripSplitButton
    Private WithEvents eDTSBLeftRightSolid As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBLeftRightBold As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBLeftRightDot As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBLeftRightDash As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBS5 As System.Windows.Forms.ToolStripSeparator

    Private WithEvents eDTSBSTop As System.Windows.Forms.ToolStripSplitButton
    Private WithEvents eDTSBSTopSolid As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBSTopBold As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBSTopDotted As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBSTopDash As System.Windows.Forms.ToolStripMenuItem

    Private WithEvents eDTSBSBottom As System.Windows.Forms.ToolStripSplitButton
    Private WithEvents eDTSBSBottomSolid As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBSBottomBold As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBSBottomDot As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents eDTSBSBottomDash As System.Windows.Forms.ToolStripMenuItem

End Class

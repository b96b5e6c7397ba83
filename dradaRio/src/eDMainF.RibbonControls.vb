Partial Public Class eDMainF
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    ''' <summary>
    ''' Renaming or removing a WithEvents field breaks, at compile time, any Handles clause that
    ''' names it. Private keeps these fields out of reach of every other type.
    ''' </summary>
    Private WithEvents eDKRTProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonTab
    ''' <summary>
    ''' Assigning a different tab object to a WithEvents field detaches every Handles-bound handler
    ''' from the old instance and attaches it to the new one; assigning Nothing detaches them all.
    ''' </summary>
    Private WithEvents eDKRTSetting As ComponentFactory.Krypton.Ribbon.KryptonRibbonTab
    Private WithEvents eDKRTSupport As ComponentFactory.Krypton.Ribbon.KryptonRibbonTab
    ''' <summary>
    ''' Like every field here, this starts as Nothing, so a handler bound to it by a Handles clause
    ''' cannot run until an instance has been assigned to the field.
    ''' </summary>
    Private WithEvents eDKCMNew As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMOpen As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMSave As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMSaveAs As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMClose As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    ''' <summary>
    ''' In the Krypton ribbon, groups sit on tabs and contain items such as triples and separators,
    ''' while triples in turn contain buttons.
    ''' </summary>
    Private WithEvents eDKRGGeneralSetting As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Private WithEvents eDKRGProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    ''' <summary>
    ''' A KryptonRibbonGroupTriple lays out at most three items, so no single triple can hold more
    ''' than three of these buttons.
    ''' </summary>
    Private WithEvents eDKRGBProject1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Private WithEvents eDKRGBNewProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGBOpenProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGPrint As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Private WithEvents eDKRGBProject3 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Private WithEvents eDKRGBPageSetup As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    ''' <summary>
    ''' eDKRGBSaveProject and eDKRGBProjectSave are separate fields, as are the SaveAs and Close
    ''' pairs. A Handles clause naming one of a pair does not run for the other, so each needs its
    ''' own binding.
    ''' </summary>
    Private WithEvents eDKRGBSaveProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGBSaveAsProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGBCloseProject As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    ''' <summary>
    ''' A ribbon group separator draws a divider between neighboring items inside a group.
    ''' </summary>
    Private WithEvents eDKRGBProjectSeparator1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator
    Private WithEvents eDKRGBProject2 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Private WithEvents eDKRGBProjectSave As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGBSaveAs As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGBClose As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGSupport As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup
    Private WithEvents eDKRGBSupport1 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Private WithEvents eDKRGBSupport As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    Private WithEvents eDKRGBAbout As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    ''' <summary>
    ''' These are Toolkit context menu items, not ribbon group buttons, so one method can handle
    ''' events from both kinds only if its parameters suit both event signatures.
    ''' </summary>
    Private WithEvents eDKCMPageSetup As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKCMExit As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Private WithEvents eDKRGBSetting2 As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple
    Private WithEvents eDKRGBOptionB As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
    ''' <summary>
    ''' Since eDMainF is partial, a Handles clause naming any of these fields may sit in any part of
    ''' the class, not only in this one.
    ''' </summary>
    Private WithEvents eDKRGBLogInManagerB As ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton
End Class

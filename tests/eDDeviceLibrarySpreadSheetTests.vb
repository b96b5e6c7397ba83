Imports Xunit
Imports unvell.ReoGrid
Imports DevComponents.DotNetBar

''' <summary>The device library spreadsheet: opened from the Device Library ribbon, and its commands on a selection.</summary>
Public Class eDDeviceLibrarySpreadSheetTests
    ''' <summary>Opens the sheet as a user does: a click on a Device Library ribbon button (not on its list of tables).</summary>
    Private Shared Function eDOpenSpreadSheet() As dradaRio.eDDeviceLibrarySpreadSheetF
        ' Answering with OK also clears eDDialogTexts, so a test that reads eDDialogTexts(0) sees
        ' only the dialogs raised while the sheet opens.
        eDStartBehindLicence()
        eDAnswerDialogs(eTaskDialogResult.Ok)
        ' Takes the first item of the first Device Library group, cast to a group triple, and
        ' clicks its first button. If the ribbon is laid out differently, the cast throws.
        Dim eDTriple = CType(dradaRio.My.MyProject.Forms.eDMainF.eDKRTDeviceLibrary.Groups(0).Items(0), ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple)
        CType(eDTriple.Items(0), ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton).PerformClick()
        ' Returns the My.Forms default instance. Each test disposes it through Using, so the next
        ' call gets a new instance.
        Return dradaRio.My.MyProject.Forms.eDDeviceLibrarySpreadSheetF
    End Function

    ''' <summary>Clicks the item of that name in the form's menu or toolbars.</summary>
    Private Shared Sub eDClick(ByVal eDForm As Form, ByVal eDName As String)
        ' First throws if no item carries that name, so a renamed item fails the test at once.
        eDItem(eDForm, eDName).PerformClick()
    End Sub

    Private Shared Function eDItem(ByVal eDForm As Form, ByVal eDName As String) As ToolStripItem
        ' This lambda calls itself. That works because it captures the variable eDAll, which is
        ' assigned before the first call. It flattens each item, followed by all of its drop-down
        ' items at every depth.
        Dim eDAll As Func(Of ToolStripItemCollection, IEnumerable(Of ToolStripItem)) =
            Function(c) c.Cast(Of ToolStripItem)().SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripDropDownItem, eDAll(CType(i, ToolStripDropDownItem).DropDownItems), {})))
        ' Only strips placed directly in the form's Controls are searched, such as menu strips and
        ' toolbars. Strips nested inside panels are not reached.
        Return eDForm.Controls.OfType(Of ToolStrip)().SelectMany(Function(s) eDAll(s.Items)).First(Function(i) i.Name = eDName)
    End Function

    ''' <summary>A click on an item of a context menu (Mono's PerformClick raises only the item's Click, not the menu's ItemClicked).</summary>
    Private Shared Sub eDMenuClick(ByVal eDMenu As ContextMenuStrip, ByVal eDItem As ToolStripItem)
        ' Opening the menu at the cursor leaves it shown, as a right-click would, before the click
        ' event is raised.
        eDMenu.Show(Cursor.Position)
        ' OnItemClicked is protected, so it is called through reflection on the ToolStrip type.
        ' That raises the menu's ItemClicked with this item, which is what the form's handler
        ' listens to.
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(eDMenu, {New ToolStripItemClickedEventArgs(eDItem)})
    End Sub

    ''' <summary>Answers the next colour dialog with OK, as a click on its OK button does.</summary>
    Private Shared Sub eDAnswerColorDialog()
        ' The colour dialog blocks in ShowDialog. A Windows Forms timer still ticks inside that
        ' modal loop on the same thread, so it must be started before the click that opens the
        ' dialog.
        Dim eDTimer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler eDTimer.Tick, Sub()
                                     For Each eDDialog As Form In Application.OpenForms
                                         ' Matches the first visible open form whose child
                                         ' controls include a button labelled OK. It does not
                                         ' check that the form is a colour dialog.
                                         Dim eDOk = dradaRio.dradaRioGlobals.dradaRioPopulateChildControlList(eDDialog).OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "OK")
                                         If eDDialog.Visible AndAlso eDOk IsNot Nothing Then
                                             ' The timer is stopped before the click, so it cannot
                                             ' act on a later form. If no matching form ever
                                             ' appears, it keeps ticking.
                                             eDTimer.Stop()
                                             eDOk.PerformClick()
                                             Exit For
                                         End If
                                     Next
                                 End Sub
        eDTimer.Start()
    End Sub

    <Fact>
    Public Sub OpensFromTheDeviceLibraryRibbonWithItsTableRows()
        eDOnUIThread(Sub()
                         Using eDForm = eDOpenSpreadSheet()
                             Assert.True(eDForm.Visible)
                             Dim eDTable = dradaRio.dradaRioGlobals.dradaRioLibraryDataSet.Tables("Busbar Data")
                             Dim eDSheet = eDForm.eDSpreadSheet.CurrentWorksheet
                             ' The sheet has one more row and one more column than the Busbar Data
                             ' table.
                             Assert.Equal(eDTable.Rows.Count + 1, eDSheet.RowCount)
                             Assert.Equal(eDTable.Columns.Count + 1, eDSheet.ColumnCount)
                             Assert.Equal("Supplier", eDSheet.ColumnHeaders(4).Text)
                             ' Column 4 is headed Supplier, and column 3 is kept out of view.
                             Assert.False(eDSheet.ColumnHeaders(3).IsVisible)
                             ' Row 2 and column 10 of the sheet hold the current rating of the
                             ' table's row 2, with the same row index on both sides.
                             Assert.Equal(eDTable.Rows(2)("Current Rating (Amp)"), eDSheet(2, 10))
                             ' Opening the sheet raises a task dialog with error header 11, which
                             ' the answer timer notes and closes with OK.
                             Assert.Contains(dradaRio.dradaRioGlobals.dradaRioErrorMsgHeader(11), eDDialogTexts(0))
                             ' A number cell refuses text and takes a number, as grid_AfterCellEdit rules.
                             Dim eDCell = eDSheet.Cells(2, 10)
                             ' EndEdit returns False when the edit is refused, and the cell keeps
                             ' the table's value.
                             Assert.False(eDSheet.EndEdit(eDCell, "abc"))
                             Assert.Equal(eDTable.Rows(2)("Current Rating (Amp)"), eDSheet(2, 10))
                             ' An accepted number is kept as the text typed, "1250".
                             Assert.True(eDSheet.EndEdit(eDCell, "1250"))
                             Assert.Equal("1250", eDSheet(2, 10))
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub EachToolbarItemShowsInItsOwnPlace()
        eDOnUIThread(Sub()
                         Using eDForm = eDOpenSpreadSheet()
                             For Each eDStrip In eDForm.Controls.OfType(Of ToolStrip)()
                                 ' Placement Main marks the items drawn on the strip itself rather
                                 ' than moved to its overflow.
                                 Dim eDShown = eDStrip.Items.Cast(Of ToolStripItem)().Where(Function(i) i.Placement = ToolStripItemPlacement.Main).ToList()
                                 For Each eDShownItem In eDShown
                                     ' Each shown item must lie inside its strip and overlap no
                                     ' other shown item. The item's name is given as the failure
                                     ' message.
                                     Assert.True(eDStrip.ClientRectangle.Contains(eDShownItem.Bounds), eDShownItem.Name)
                                     Assert.DoesNotContain(eDShown, Function(i) i IsNot eDShownItem AndAlso i.Bounds.IntersectsWith(eDShownItem.Bounds))
                                 Next
                             Next
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub BordersTextAndAlignmentActOnTheSelection()
        eDOnUIThread(Sub()
                         Using eDForm = eDOpenSpreadSheet()
                             Dim eDSheet = eDForm.eDSpreadSheet.CurrentWorksheet
                             ' E2:F3 covers E2, E3, F2 and F3. G3 lies outside it and shows that a
                             ' command does not spill past the selection.
                             eDSheet.SelectRange("E2:F3")
                             eDClick(eDForm, "eDTSBAllLineBold")
                             Assert.Equal(BorderLineStyle.BoldSolid, eDSheet.Cells("E2").TopBorder.Style)
                             ' F3's left border is the inner line between E3 and F3, so All Line
                             ' Bold sets the inner lines as well as the outline.
                             Assert.Equal(BorderLineStyle.BoldSolid, eDSheet.Cells("F3").LeftBorder.Style)
                             Assert.Equal(BorderLineStyle.None, eDSheet.Cells("G3").RightBorder.Style)
                             eDClick(eDForm, "eDTSBAllLineNone")
                             Assert.Equal(BorderLineStyle.None, eDSheet.Cells("E2").TopBorder.Style)
                             eDClick(eDForm, "eDTSBSBottomDash")
                             ' The bottom dash falls only on the selection's lower edge: F3 gets a
                             ' dashed bottom, while F2's bottom, an inner line, stays None.
                             Assert.Equal(BorderLineStyle.Dashed, eDSheet.Cells("F3").BottomBorder.Style)
                             Assert.Equal(BorderLineStyle.None, eDSheet.Cells("F2").BottomBorder.Style)
                             eDClick(eDForm, "eDTSBSFSlash")
                             Assert.Equal(BorderLineStyle.Solid, eDSheet.Cells("E2").SlashBorder.Style)
                             ' The forward slash is drawn solid inside the cells, and the
                             ' backslash stays None.
                             Assert.Equal(BorderLineStyle.None, eDSheet.Cells("E2").BackslashBorder.Style)

                             eDClick(eDForm, "eDTSBTextBold")
                             Assert.True(eDSheet.Cells("F3").Style.Bold)
                             ' Bold toggles, so a second click clears it on every selected cell.
                             eDClick(eDForm, "eDTSBTextBold")
                             Assert.False(eDSheet.Cells("E2").Style.Bold)
                             eDClick(eDForm, "eDTSBTextStrikeThrough")
                             Assert.True(eDSheet.Cells("E3").Style.Strikethrough)
                             eDClick(eDForm, "eDTSBTextEnlarge")
                             ' After one Enlarge click the font size is 11.
                             Assert.Equal(11.0F, eDSheet.Cells("E2").Style.FontSize)
                             ' Choosing an entry in the font list applies its text as the font
                             ' name of the selection.
                             eDForm.eDTSBTextFont.SelectedIndex = 0
                             Assert.Equal(eDForm.eDTSBTextFont.Text, eDSheet.Cells("F2").Style.FontName)
                             eDClick(eDForm, "eDTSBTextAlignRight")
                             eDClick(eDForm, "eDTSBTextAlignBottom")
                             Assert.Equal(ReoGridHorAlign.Right, eDSheet.Cells("F3").Style.HAlign)
                             Assert.Equal(ReoGridVerAlign.Bottom, eDSheet.Cells("F3").Style.VAlign)
                             ' G3, outside the selection, keeps General alignment.
                             Assert.Equal(ReoGridHorAlign.General, eDSheet.Cells("G3").Style.HAlign)
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub MergeFreezeZoomAndTheCellMenuActOnTheSelection()
        eDOnUIThread(Sub()
                         Using eDForm = eDOpenSpreadSheet()
                             Dim eDSheet = eDForm.eDSpreadSheet.CurrentWorksheet
                             Dim eDRows = eDSheet.RowCount
                             eDSheet.SelectRange("E2:F3")
                             eDClick(eDForm, "eDTSBMerge")
                             ' Indexes are zero-based: (2, 5) is F3, a cell inside the merge, and
                             ' asking about it returns the whole E2:F3 range.
                             Assert.Equal(New RangePosition("E2:F3"), eDSheet.GetMergedRange(2, 5))
                             eDClick(eDForm, "eDTSMUnMerge")
                             Assert.Empty(eDSheet.MergedRanges)
                             eDForm.eDTSBFreezePan.PerformClick()
                             ' The freeze lands at E2, the top-left cell of the selection: row 1,
                             ' column 4 counted from zero.
                             Assert.Equal(New CellPosition(1, 4), eDSheet.FreezePos)
                             ' Setting the zoom item's text, as typing does, changes the scale.
                             ' 150% gives 1.5, compared to 3 decimals.
                             eDItem(eDForm, "eDTSBZoom").Text = "150%"
                             Assert.Equal(1.5F, eDSheet.ScaleFactor, 3)
                             eDMenuClick(eDForm.eDCMSCell, eDForm.ToolStripMenuItem1)
                             ' With E2:F3 selected, the first cell menu item adds two rows, and
                             ' ToolStripMenuItem3 takes two away, which brings the count back.
                             Assert.Equal(eDRows + 2, eDSheet.RowCount)
                             eDMenuClick(eDForm.eDCMSCell, eDForm.ToolStripMenuItem3)
                             Assert.Equal(eDRows, eDSheet.RowCount)
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub ColoursComeFromTheirDialogs()
        eDOnUIThread(Sub()
                         Using eDForm = eDOpenSpreadSheet()
                             Dim eDSheet = eDForm.eDSpreadSheet.CurrentWorksheet
                             eDSheet.SelectRange("E2:F3")
                             ' The dialog's Color is set before the click, so when the timer
                             ' answers OK the form takes that colour.
                             eDForm.eDBackColorDlg.Color = Color.Yellow
                             eDAnswerColorDialog()
                             eDForm.eDTSBSBackColor.PerformClick()
                             ' Colours are compared by ToArgb, because Color equality also
                             ' compares the name, and a named colour differs from the same value
                             ' built from ARGB.
                             Assert.Equal(Color.Yellow.ToArgb(), eDSheet.Cells("F3").Style.BackColor.ToArgb())
                             eDForm.eDBorderColorDlg.Color = Color.Red
                             eDAnswerColorDialog()
                             eDForm.eDTSBSBorderColor.PerformClick()
                             ' The border colour is chosen first; the Top border command that
                             ' follows draws in it on E2, the selection's top edge.
                             eDClick(eDForm, "eDTSBSTop")
                             Assert.Equal(Color.Red.ToArgb(), eDSheet.Cells("E2").TopBorder.Color.ToArgb())
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub FilterButtonsSitInTheColumnHeaderNotOnRowOne()
        eDOnUIThread(Sub()
                         Using eDForm = eDOpenSpreadSheet()
                             Dim eDPicture As New Bitmap(eDForm.eDSpreadSheet.Width, eDForm.eDSpreadSheet.Height)
                             eDForm.eDSpreadSheet.DrawToBitmap(eDPicture, New Rectangle(Point.Empty, eDPicture.Size))
                             ' A filter button's 16 px top edge, as a run of grey pixels on the line y.
                             Dim eDButtonEdge = Function(y As Integer) String.Concat(Enumerable.Range(0, eDPicture.Width).Select(Function(x) If(eDPicture.GetPixel(x, y).ToArgb() = Color.Gray.ToArgb(), "g", " "))).Contains(New String("g"c, 16))
                             ' The column header is 20 px high; data row 1 lies below it.
                             Assert.True(eDButtonEdge((20 - 16) \ 2))
                             ' With a 20 px header and a 16 px button centred in it, the header
                             ' test line is y = (20 - 16) \ 2 = 2. For a first row 20 px high, the
                             ' row test line is 20 + (20 - 16) \ 2 = 22, and no such edge may show
                             ' there.
                             Assert.False(eDButtonEdge(20 + (eDForm.eDSpreadSheet.CurrentWorksheet.GetRowHeight(0) - 16) \ 2))
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub TempAndAdsShowFeatureUnderDevelopment()
        eDOnUIThread(Sub()
                         Using eDForm = eDOpenSpreadSheet()
                             ' The wait lets the dialogs raised while opening be answered.
                             ' eDAnswerDialogs then clears the notes, so the count covers only the
                             ' two clicks.
                             eDWait(300)
                             eDAnswerDialogs(eTaskDialogResult.Ok)
                             eDClickOnScreen(eDForm.TempToolStripMenuItem)
                             eDClickOnScreen(eDForm.AdsToolStripMenuItem)
                             ' The two real clicks must each raise one dialog carrying the
                             ' under-development text.
                             Assert.Equal(2, eDDialogTexts.Where(Function(t) t.Contains("!!! Feature Is Under Development !!!")).Count())
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub SelectionMenusKeepOneItemChecked()
        eDOnUIThread(Sub()
                         Using eDForm = eDOpenSpreadSheet()
                             Dim eDSheet = eDForm.eDSpreadSheet.CurrentWorksheet
                             Dim eDRight = CType(eDItem(eDForm, "eDTSMMoveRight"), ToolStripMenuItem)
                             Dim eDDown = CType(eDItem(eDForm, "eDTSMMoveDown"), ToolStripMenuItem)
                             ' Move Right and Move Down work as a pair: clicking Right while it is
                             ' checked unchecks it and checks Down, so exactly one stays checked.
                             eDRight.PerformClick()
                             Assert.True(eDRight.Checked) : Assert.False(eDDown.Checked)
                             Assert.Equal(SelectionForwardDirection.Right, eDSheet.SelectionForwardDirection)
                             eDRight.PerformClick()
                             Assert.False(eDRight.Checked) : Assert.True(eDDown.Checked)
                             Assert.Equal(SelectionForwardDirection.Down, eDSheet.SelectionForwardDirection)
                             Dim eDDotted = CType(eDItem(eDForm, "eDTSMSelectStyleDotted"), ToolStripMenuItem)
                             eDDotted.PerformClick()
                             Assert.True(eDDotted.Checked) : Assert.False(CType(eDItem(eDForm, "eDTSMSelectStyleSolid"), ToolStripMenuItem).Checked)
                             ' The dotted style sets the sheet's Default selection style.
                             Assert.Equal(WorksheetSelectionStyle.Default, eDSheet.SelectionStyle)
                             eDDotted.PerformClick()
                             ' A second click on the checked dotted item keeps it checked, unlike
                             ' the move pair.
                             Assert.True(eDDotted.Checked)
                         End Using
                     End Sub)
    End Sub
End Class

Imports Xunit
Imports unvell.ReoGrid

''' <summary>The library viewer: a library table opened as the Library ribbon opens it, and its ribbon commands.</summary>
Public Class eDeExcelTests
    ''' <summary>Opens the table as the main window's library pick does: a new viewer, the table in its Tag, shown over the main window.</summary>
    Private Shared Function eDOpenLibrary(ByVal eDTable As String) As dradaRio.eDeExcel
        eDStartBehindLicence()
        Dim eDViewer As New dradaRio.eDeExcel
        ' The viewer reads its table from Tag, so the table has to be set before Show. The test
        ' below casts Tag back to a DataTable and compares its rows with the sheet's.
        eDViewer.Tag = dradaRio.dradaRioGlobals.dradaRioLibraryDataSet.Tables(eDTable)
        ' The main form is passed as the owner, so the viewer opens over the main window in the
        ' same way the library pick opens it.
        eDViewer.Show(dradaRio.My.MyProject.Forms.eDMainF)
        Return eDViewer
    End Function

    <Fact>
    Public Sub LibraryTableShowsItsRowsInTheSheet()
        eDOnUIThread(Sub()
                         Using eDViewer = eDOpenLibrary("Air Changes")
                             Dim eDTable = CType(eDViewer.Tag, DataTable)
                             Dim eDSheet = eDViewer.eDSpreadSheet.CurrentWorksheet
                             ' More than one row is required so that the last row checked below is
                             ' a different row from row 0.
                             Assert.True(eDTable.Rows.Count > 1)
                             ' The sheet gets one row per table row, with no extra header row.
                             ' This is why sheet index 0 matches table row 0.
                             Assert.Equal(eDTable.Rows.Count, eDSheet.RowCount)
                             ' Column index 4 (column E) holds "Application Area" and index 5
                             ' (column F) holds "Min". The A1 addresses in the later tests depend
                             ' on this layout.
                             Assert.Equal("Application Area", eDSheet.ColumnHeaders(4).Text)
                             Dim eDLast = eDTable.Rows.Count - 1
                             Assert.Equal(eDTable.Rows(eDLast)("Application Area"), eDSheet(eDLast, 4))
                             Assert.Equal(eDTable.Rows(0)("Min"), eDSheet(0, 5))
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub BordersAndTextStyleActOnTheSelection()
        eDOnUIThread(Sub()
                         Using eDViewer = eDOpenLibrary("Air Changes")
                             Dim eDSheet = eDViewer.eDSpreadSheet.CurrentWorksheet
                             ' E2:F3 covers zero-based rows 1 to 2 and columns 4 to 5. That means
                             ' cells E4 and F4 lie outside the selection and must stay unchanged.
                             eDSheet.SelectRange("E2:F3")
                             eDViewer.allBordersToolStripMenuItem.PerformClick()
                             Assert.Equal(BorderLineStyle.Solid, eDSheet.Cells("E2").TopBorder.Style)
                             Assert.Equal(BorderLineStyle.Solid, eDSheet.Cells("E2").BottomBorder.Style)
                             Assert.Equal(BorderLineStyle.Solid, eDSheet.Cells("F3").RightBorder.Style)
                             Assert.Equal(BorderLineStyle.None, eDSheet.Cells("E4").BottomBorder.Style)
                             ' No Border clears the borders that All Borders set on the same
                             ' selection.
                             eDViewer.noBorderToolStripMenuItem.PerformClick()
                             Assert.Equal(BorderLineStyle.None, eDSheet.Cells("E2").TopBorder.Style)
                             ' Diagonal Up sets the slash border only. The backslash border stays
                             ' None.
                             eDViewer.diagonalUpBorderToolStripMenuItem.PerformClick()
                             Assert.Equal(BorderLineStyle.Solid, eDSheet.Cells("F3").SlashBorder.Style)
                             Assert.Equal(BorderLineStyle.None, eDSheet.Cells("F3").BackslashBorder.Style)

                             eDViewer.basicTextStyleBold.PerformClick()
                             Assert.True(eDSheet.Cells("F3").Style.Bold)
                             Assert.False(eDSheet.Cells("F4").Style.Bold)
                             ' After the ribbon Bold has set bold, the font-group Bold clears it
                             ' again. It also unchecks the ribbon button, so the two buttons stay
                             ' in step.
                             eDViewer.fontBold.PerformClick()
                             Assert.False(eDSheet.Cells("E2").Style.Bold)
                             Assert.False(eDViewer.basicTextStyleBold.Checked)
                             eDViewer.fontGrowFont.PerformClick()
                             ' One Grow Font step leaves the selected cells at size 11.
                             Assert.Equal(11.0F, eDSheet.Cells("E3").Style.FontSize)
                             eDViewer.basicTextAlignCenter.PerformClick()
                             Assert.Equal(ReoGridHorAlign.Center, eDSheet.Cells("F2").Style.HAlign)
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub BoldClusterButtonOnScreenMakesTheSelectionBold()
        eDOnUIThread(Sub()
                         Using eDViewer = eDOpenLibrary("Air Changes")
                             Dim eDSheet = eDViewer.eDSpreadSheet.CurrentWorksheet
                             eDSheet.SelectRange("E2:F3")
                             ' The wait gives the viewer time after the selection change before
                             ' its tool strips are searched.
                             eDWait(300)
                             ' The button has no text: its image is all a user sees of it.
                             Dim eDBold = dradaRio.dradaRioGlobals.dradaRioPopulateChildControlList(eDViewer).OfType(Of ToolStrip)().SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Tag Is eDViewer.basicTextStyleBold)
                             ' The on-screen button is the tool strip item whose Tag refers to the
                             ' ribbon's Bold item.
                             Assert.NotNull(eDBold.Image)
                             ' The image must be at least 12 by 12, and the button must be at
                             ' least as wide as its image, so the image is not cut off.
                             Assert.True(eDBold.Image.Width >= 12 AndAlso eDBold.Image.Height >= 12 AndAlso eDBold.Width >= eDBold.Image.Width)
                             ' The click is a real screen click, not PerformClick. It tests the
                             ' button a user actually sees.
                             eDClickOnScreen(eDBold)
                             Assert.True(eDSheet.Cells("E2").Style.Bold)
                             Assert.True(eDSheet.Cells("F3").Style.Bold)
                             Assert.False(eDSheet.Cells("E4").Style.Bold)
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub CaseClipboardAndZoomActOnTheSelection()
        eDOnUIThread(Sub()
                         Using eDViewer = eDOpenLibrary("Air Changes")
                             Dim eDSheet = eDViewer.eDSpreadSheet.CurrentWorksheet
                             ' E1 is the first table row's "Application Area" text. The
                             ' sentence-case check below reads its first character, so this text
                             ' must not be empty.
                             Dim eDText As String = eDSheet("E1")
                             eDSheet.SelectRange("E1:F1")
                             eDViewer.uPPERCASEToolStripMenuItem.PerformClick()
                             Assert.Equal(eDText.ToUpper(), eDSheet("E1"))
                             ' Toggle Case flips each letter. Applied to the uppercase text, it
                             ' gives the all-lowercase text.
                             eDViewer.tOGGLECASEToolStripMenuItem.PerformClick()
                             Assert.Equal(eDText.ToLower(), eDSheet("E1"))
                             eDViewer.sentenceCaseToolStripMenuItem.PerformClick()
                             Assert.Equal(Char.ToUpper(eDText(0)) & eDText.Substring(1).ToLower(), eDSheet("E1"))
                             ' The number beside it stays a number.
                             Assert.IsType(Of Double)(eDSheet("F1"))
                             ' One Undo reverts only the last case change (sentence case), which
                             ' leaves the lowercase text from Toggle Case.
                             eDViewer.clipboardUndo.PerformClick()
                             Assert.Equal(eDText.ToLower(), eDSheet("E1"))

                             eDViewer.clipboardCopy.PerformClick()
                             eDSheet.SelectRange("E5")
                             ' The copied range is E1:F1, so pasting at E5 fills E5:F5 with the
                             ' lowercase text and F1's number.
                             eDViewer.clipboardPaste.PerformClick()
                             Assert.Equal(eDText.ToLower(), eDSheet("E5"))
                             Assert.Equal(eDSheet("F1"), eDSheet("F5"))
                             eDViewer.clipboardUndo.PerformClick()
                             eDViewer.clipboardUndo.PerformClick()
                             ' After two Undos, E5 again holds the table's row index 4, since
                             ' sheet row 5 is table row 4.
                             Assert.Equal(dradaRio.dradaRioGlobals.dradaRioLibraryDataSet.Tables("Air Changes").Rows(4)("Application Area"), eDSheet("E5"))

                             ' Zoom In raises the scale from 1.0 to 1.1. Two Zoom Out clicks then
                             ' give 0.9, so each step is 0.1. The values are compared to 3 decimal
                             ' places.
                             eDViewer.zoomMessageZoom.PerformClick()
                             Assert.Equal(1.1F, eDSheet.ScaleFactor, 3)
                             eDViewer.zoomMessageZoomOut.PerformClick()
                             eDViewer.zoomMessageZoomOut.PerformClick()
                             Assert.Equal(0.9F, eDSheet.ScaleFactor, 3)
                         End Using
                     End Sub)
    End Sub

    <Fact>
    Public Sub ThemeEffectsShowFeatureUnderDevelopment()
        eDOnUIThread(Sub()
                         Using eDViewer = eDOpenLibrary("Air Changes")
                             ' Themes Effects sits on the Options tab, so that tab is selected
                             ' before the button is searched for.
                             eDViewer.eDKRibbon.SelectedTab = eDViewer.TabOptions
                             eDWait(300)
                             ' The dialog answer is set before the click, so the dialog that the
                             ' click opens is answered with Ok.
                             eDAnswerDialogs(DevComponents.DotNetBar.eTaskDialogResult.Ok)
                             eDClickOnScreen(dradaRio.dradaRioGlobals.dradaRioPopulateChildControlList(eDViewer).OfType(Of ToolStrip)().SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Tag Is eDViewer.themesEffects))
                             ' Exactly one dialog must appear, and its text must carry the
                             ' under-development message.
                             Assert.Contains("!!! Feature Is Under Development !!!", Assert.Single(eDDialogTexts))
                         End Using
                     End Sub)
    End Sub
End Class

' Handles the main form's project commands: close, save, save-as and schema upgrade, along with
' page setup, print notices, theme toggles, calculator visibility and opening library tables from
' context menus. Close and save both scan the tools grid for rows opened today at or after the
' login time and marked "Modified", setting dradaRioProjectModified and counting hits in eDii
' before storing. Upgrade points dradaRioProjectMDBConnection at a chosen file and reads it into
' dradaRioProjectToolsDataSet. eDProjectUpgrade then brings that file's tables and columns in line
' with dradaRioProjectToolsNativeDataSet through dradaRioAlterTable, and finally replaces the
' master table rows. The connection, the two datasets and the project name are shared state that
' these handlers reassign.
Imports System.IO

Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports System.Data.OleDb

Imports Crainiate.Diagramming
Imports Crainiate.Diagramming.Forms

Imports Telerik.WinControls
Imports Microsoft.VisualBasic.PowerPacks

Imports System.Runtime.InteropServices

Partial Public Class eDMainF
	Inherits KryptonForm

#Region "Global Declarations"

	''' <summary>
	''' Declared WithEvents so the Handles clauses on the ribbon and menu handlers can bind to these
	''' objects' events.
	''' </summary>
	Public WithEvents eDKRibbon As KryptonRibbon
	Public WithEvents eDKRTLibrary As KryptonRibbonTab
	Public WithEvents eDKRTDeviceLibrary As KryptonRibbonTab
	''' <summary>
	''' Gets fresh page and printer settings each time the page setup handler runs.
	''' </summary>
	Public WithEvents eDPageSetupDlg As PageSetupDialog
	Public WithEvents eDKryptonManager As KryptonManager

#End Region

#Region "KryptonRibbon"

#Region "Ribbon Project Close"
	''' <summary>
	''' Closes only when a workspace named "eDKDWTools" sits in eDMainPanel. The search stops at
	''' "eDKWSLD" or "eDKDWPanel", so a tools workspace placed after either one is not reached. The
	''' typed For Each casts every control, so each child must be a KryptonDockableWorkspace.
	''' eDCloseProjectScene runs afterwards unless a dialog choice leaves early.
	''' </summary>
	Private Sub eDKRGBClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKQAClose.Click, eDKCMClose.Click, eDKRGBClose.Click

		For Each eDKDW As KryptonDockableWorkspace In Me.eDMainPanel.Controls
			If eDKDW.Name = "eDKDWTools" Then
				eDii = 0
				dradaRioProjectModified = False
				For Each eDRow As DataGridViewRow In eDKProjectToolsF.eDKToolsGrid.Rows
					' A row counts only if it was opened today, at or after the login time.
					' Example: with a login at 09:30, a row opened today at 10:15 is checked for
					' "Modified", while one opened at 09:00, or on an earlier day, is skipped.
					If Date.Today = Convert.ToDateTime(eDRow.Cells("Open Date").Value).Date Then
						If Convert.ToDateTime(eDRow.Cells("Open Time").Value).TimeOfDay < DateTime.Parse(dradaRioLogInTime).TimeOfDay Then
						Else
							If IsDBNull(eDRow.Cells("Modified").Value) Then
							Else
								If eDRow.Cells("Modified").Value = "Modified" Then
									dradaRioProjectModified = True '<-- Found eDTool Modified
									eDii = eDii + 1
								End If
							End If
						End If
					End If
				Next

				' Pending DataSet changes pick the three-button dialog. Yes closes the tool forms
				' and stores the whole dataset with the modified flag forced True. No closes the
				' forms without storing. Cancel returns and leaves the project open.
				If dradaRioProjectToolsDataSet.HasChanges = True Then
					Select Case dradaRioTaskDLG(dradaRioErrorMsgHeader(5), "Project Is Modified : Save Project? ", MessageBoxIcon.Information, "NoOk", "Yes", "No", "Cancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Number Of Modified Tools : " & eDii, "www.vendor.example", MessageBoxIcon.Information)
						Case DialogResult.Yes
							eDKProjectToolsF.CLoseProjectFormsAndPages()
							dradaRioProjectModified = True
							'Save Current Project
							Call dradaRioDataSetStore(dradaRioProjectToolsDataSet, dradaRioProjectMDBConnection, dradaRioProjectModified)
						Case DialogResult.No
							eDKProjectToolsF.CLoseProjectFormsAndPages()
						Case DialogResult.Cancel
							Exit Sub
					End Select
				Else
					' With no pending changes, the dialog offers only Yes and No. Yes stores just
					' the "Project Tools Manager" table and aborts the close if that store returns
					' False. No returns without closing anything.
					Select Case dradaRioTaskDLG(dradaRioErrorMsgHeader(5), "Close Project Without Saving ?", MessageBoxIcon.Information, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Number Of Modified Tools : " & eDii, "www.vendor.example", MessageBoxIcon.Information)
						Case DialogResult.Yes '(Save..)
							If dradaRioDataTableStore(dradaRioProjectToolsDataSet.Tables("Project Tools Manager"), dradaRioProjectMDBConnection) = False Then Exit Sub

						Case DialogResult.No
							Exit Sub
					End Select

				End If

				' Leaves the navigator with only its main page, ready for the next project.
				eDKProjectToolsF.eDKNavigatorMain.Pages.Clear()
				eDKProjectToolsF.eDKNavigatorMain.Pages.Add(eDKProjectToolsF.eDKPMain)
				' The control collection is modified inside its own For Each, so the Exit For
				' below must follow before the loop advances again.
				Me.eDMainPanel.Controls.Remove(eDKDW)

				dradaRioDeskTopNotification("Processing...", "Project Close", "Processing Request...", 0, eDSBProgress)

				' These steps reset to the default project: the name, a Jet connection to the
				' default project directory's file, and the native dataset.
				dradaRioProjectName = "New Project"

				dradaRioProjectMDBConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dradaRioDefaultProjectDir & "\dradaRioProject.eDB")

				' DataSet is a reference type, so this makes both variables refer to the same
				' object instead of making a copy.
				dradaRioProjectToolsDataSet = dradaRioProjectToolsNativeDataSet

				dradaRioDeskTopNotification("Ready", "Project Close", "Processing Request...Completed", 0, eDSBProgress)

				Exit For
			End If
			If eDKDW.Name = "eDKWSLD" Then Exit For
			If eDKDW.Name = "eDKDWPanel" Then Exit For
		Next

		' Also runs when no tools workspace was found, so the scene is cleared either way.
		eDCloseProjectScene()

	End Sub
#End Region

#Region "Ribbon Project Save"
	''' <summary>
	''' Also handles the SaveAs menu item, which here performs a plain save of the current project.
	''' </summary>
	Private Sub eDKRGBProjectSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKQASave.Click, eDKCMSave.Click, eDKCMSaveAs.Click, eDKRGBProjectSave.Click
		dradaRioProjectModified = False
		For Each eDRow As DataGridViewRow In eDKProjectToolsF.eDKToolsGrid.Rows
			If Date.Today = Convert.ToDateTime(eDRow.Cells("Open Date").Value).Date Then
				If Convert.ToDateTime(eDRow.Cells("Open Time").Value).TimeOfDay < DateTime.Parse(dradaRioLogInTime).TimeOfDay Then
				Else
					If IsDBNull(eDRow.Cells("Modified").Value) Then
					Else
						If eDRow.Cells("Modified").Value = "Modified" Then
							dradaRioProjectModified = True '<-- Found eDTool Modified
							eDii = eDii + 1
						End If
					End If
				End If
			End If
		Next
		' Stores the whole dataset. The flag is True only when a qualifying row was marked
		' "Modified" by the scan above.
		Call dradaRioDataSetStore(dradaRioProjectToolsDataSet, dradaRioProjectMDBConnection, dradaRioProjectModified)
	End Sub
#End Region

#Region "SaveAs"
	''' <summary>
	''' Copies the project database file as it stands on disk to a new path. Changes still held in
	''' the in-memory dataset are not written by this handler.
	''' </summary>
	Private Sub eDKRGBSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBSaveAs.Click

		' DataSource returns the file path taken from the connection string.
		If File.Exists(dradaRioProjectMDBConnection.DataSource) Then
			Dim eDTemp As String = dradaRioOpenSaveDLG("*.eDTool", "New", "dradaRio Project Files|", "dradaRio - Create New Project")
			' A VB string compared with Nothing is also True for "", so a cancelled or empty
			' choice both exit here.
			If eDTemp = Nothing Then Exit Sub
			' Exact text match only: two different spellings of the same path pass this check.
			If eDTemp = dradaRioProjectMDBConnection.DataSource Then
				Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Source And Destination Location Can't Be Same For SaveAs Operation", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Use Another Location", Nothing, MessageBoxIcon.Information)
				Exit Sub
			End If

			Try
				' The True argument overwrites a destination file that already exists.
				System.IO.File.Copy(dradaRioProjectMDBConnection.DataSource, eDTemp, True)
				Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Done", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)

			Catch eDEx As Exception
				' Every exception from the copy ends in the same generic message.
				Call dradaRioTaskDLG(dradaRioErrorMsgHeader(3), "Unknown Error", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, Nothing, MessageBoxIcon.Information)
			End Try
		Else
			Call dradaRioTaskDLG(dradaRioErrorMsgHeader(12), "Source Project Not Found", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Check Directory Stucture/Network Connection", Nothing, MessageBoxIcon.Information)
		End If
	End Sub
#End Region

#Region "Upgrade"
	'Revision 1.0.0.1		'Added Project Database Version
	'Revision 1.0.0.3		'Added Project Update Facility
	'Changed in Revision 1.0.0.3 DataBase Version to 1.0
	Private Sub eDKRGBUpgradeProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBUpgradeProject.Click

		' The chosen path replaces dradaRioProjectName only after the user confirms the
		' upgrade.
		Dim eDUpgradeName As String = dradaRioOpenSaveDLG("*.eDTool", "Open", "dradaRio Project Files|", "dradaRio - Open Project")
		' As on the SaveAs path, an empty or Nothing result means the dialog was cancelled.
		If eDUpgradeName = "" Then Exit Sub

		' Only a No answer stops here. The project name and connection change only after this
		' point.
		If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Upgrade Project : " & eDUpgradeName & " ?", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Upgraded Project Can't Be Reverted Back To Old Version", MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then Exit Sub
		dradaRioProjectName = eDUpgradeName

		Dim eDProcessMessage As String = "Processing Request...Opening Project Data"
		dradaRioDeskTopNotification(eDProcessMessage, eDProcessMessage, eDProcessMessage, 0, eDSBProgress)

		' From here the project connection points at the chosen file, and the read refills
		' dradaRioProjectToolsDataSet from it.
		dradaRioProjectMDBConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dradaRioProjectName)
		' Refills the project dataset from the newly connected file, so the comparison in
		' eDProjectUpgrade sees that file's tables.
		Call dradaRioDataSetRead(dradaRioProjectMDBConnection, "eDProjectTemp.eD", dradaRioProjectToolsDataSet, True)

		Call eDProjectUpgrade()

	End Sub
#Region "Project Database Update Facility"
	'Revision 1.0.0.1	'Added Project Database Version
	'Revision 1.0.0.3	'Added Project Update Facility
	'Changed in Revision 1.0.0.3 DataBase Version to 1.0
	Private Sub eDProjectUpgrade()
		' Reset first, so that it is True afterwards only when the whole upgrade finishes without
		' an error status.
		eDProjectUpgraded = False
		Dim eDProcessMessage As String
		Dim eDChangeLog As String = ""
		' Both datasets need a "Project Master Table" with at least one row. These reads sit
		' outside any Try, so a missing table or row throws out of the method.
		Dim eDLatestProjectVersion As String = dradaRioProjectToolsNativeDataSet.Tables("Project Master Table").Rows(0).Item("VNo")
		Dim eDUserProjectVersion As String = dradaRioProjectToolsDataSet.Tables("Project Master Table").Rows(0).Item("VNo")

		' With equal versions, the user is asked here and then again in the Else branch below, so
		' one No at either prompt stops the upgrade.
		If eDUserProjectVersion = eDLatestProjectVersion Then
			If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Project Is Already Upgraded: " & eDLatestProjectVersion & "..Still Upgrade??", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Upgraded Project Can't Be Reverted Back To Old Version", MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then Exit Sub
		End If
		' Versions are compared as whole numbers after the dots are removed. Example: "0.9"
		' becomes 9 and "1.0" becomes 10, and since 9 < 10 the upgrade prompt is shown. The
		' stripped text must fit Int16, or Convert throws outside any Try.
		If Convert.ToInt16(eDUserProjectVersion.Replace(".", String.Empty)) < Convert.ToInt16(eDLatestProjectVersion.Replace(".", String.Empty)) Then
			If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Upgrade Project..From: " & eDUserProjectVersion & " To: " & eDLatestProjectVersion & "??", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Upgraded Project Can't Be Reverted Back To Old Version", MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then Exit Sub
		Else
			' Reached for a user version that is equal to or higher than the native one, offering
			' a conversion to the native version.
			If dradaRioTaskDLG(dradaRioErrorMsgHeader(9), "Project Is Already Upgraded: " & eDLatestProjectVersion & "..Convert To This Version??", MessageBoxIcon.Question, "NoOk", "Yes", "No", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, Nothing, "Upgraded Project Can't Be Reverted Back To Old Version", MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then Exit Sub
		End If

		eDProcessMessage = "Checking & Updating Project"
		Try
			dradaRioDeskTopNotification(eDProcessMessage, eDProcessMessage, eDProcessMessage, 0, eDSBProgress)

			'If eDTableName Is Present In Project Data Then
			'Check & Make Column Changes (ADD/DELETE/ALTER) 
			For Each eDTable As DataTable In dradaRioProjectToolsNativeDataSet.Tables
				' The master table is skipped here and replaced wholesale in the second Try block.
				If eDTable.TableName = "Project Master Table" Then
				ElseIf dradaRioProjectToolsDataSet.Tables.Contains(eDTable.TableName) Then
					For Each eDProjectTable As DataTable In dradaRioProjectToolsDataSet.Tables
						If eDProjectTable.TableName = eDTable.TableName Then
							'Check Each Column
							For Each eDColumn As DataColumn In eDTable.Columns
								' The string indexer of DataColumnCollection returns Nothing for
								' an absent column, which marks the column to add.
								Dim eDUserColumn As DataColumn = eDProjectTable.Columns(eDColumn.ColumnName)
								If eDUserColumn Is Nothing Then
									If dradaRioAlterTable("ADD COLUMN", eDProjectTable, eDColumn, dradaRioProjectMDBConnection) Then
										' "Error In Change" is sticky: a later success never
										' overwrites it, so a single failure anywhere makes the
										' final report a failure.
										If eDProcessMessage <> "Error In Change" Then eDProcessMessage = "Changed"
										eDChangeLog = eDChangeLog & "Column Added:" & eDProjectTable.TableName & ":" & eDColumn.ColumnName & vbNewLine
									Else
										eDProcessMessage = "Error In Change"
									End If
								Else
									'Perform changes by comparing DataType of eDNewColumn & eDUserColumn
									If eDColumn.DataType.Equals(eDUserColumn.DataType) = False Then
										If dradaRioAlterTable("ALTER COLUMN", eDProjectTable, eDColumn, dradaRioProjectMDBConnection) Then
											If eDProcessMessage <> "Error In Change" Then eDProcessMessage = "Changed"
											eDChangeLog = eDChangeLog & "Column Changed:" & eDProjectTable.TableName & ":" & eDColumn.ColumnName & vbNewLine
										Else
											eDProcessMessage = "Error In Change"
										End If
									End If
								End If
							Next
						End If
					Next
				Else
					'Table Is Not Present In Project Data..So Table Will Be Added
					If dradaRioAlterTable("CREATE TABLE", eDTable, Nothing, dradaRioProjectMDBConnection) Then
						If eDProcessMessage <> "Error In Change" Then eDProcessMessage = "Changed"
						eDChangeLog = eDChangeLog & "Table Added:" & eDTable.TableName & vbNewLine
					Else
						eDProcessMessage = "Error In Change"
					End If
				End If
			Next

			'Check For Table Deletion
			For Each eDProjectTable As DataTable In dradaRioProjectToolsDataSet.Tables
				If dradaRioProjectToolsNativeDataSet.Tables.Contains(eDProjectTable.TableName) Then Continue For
				If dradaRioAlterTable("DELETE TABLE", eDProjectTable, Nothing, dradaRioProjectMDBConnection) Then
					eDChangeLog = eDChangeLog & "Table Removed:" & eDProjectTable.TableName & vbNewLine
					If eDProcessMessage <> "Error In Change" Then eDProcessMessage = "Changed"
				Else
					eDProcessMessage = "Error In Change"
				End If
			Next

		Catch eDEx As Exception
			' An exception ends the remaining schema passes, but the master table step below still
			' runs.
			eDProcessMessage = "Error In Change"
		End Try

		' An error from the earlier passes is kept, so the check below reports it even when the
		' master table step succeeds.
		Try
			'Delete Existing Table Data
			If dradaRioAlterTable("DELETE TABLE", dradaRioProjectToolsDataSet.Tables("Project Master Table"), Nothing, dradaRioProjectMDBConnection) Then
				'Insert New Master Table Data
				If dradaRioAlterTable("CREATE TABLE", dradaRioProjectToolsNativeDataSet.Tables("Project Master Table"), Nothing, dradaRioProjectMDBConnection) Then
					' Open and Close bracket only the insert. The Catch below closes the
					' connection again if the insert throws.
					dradaRioProjectMDBConnection.Open()
					dradaRioDBCommand.CommandText = "INSERT INTO [Project Master Table] SELECT * FROM [MS Access;DATABASE=" & dradaRioDefaultProgramDir & "\dradaRioProject.eDB;].[Project Master Table]"
					dradaRioDBCommand.ExecuteNonQuery()
					dradaRioProjectMDBConnection.Close()
					If eDProcessMessage <> "Error In Change" Then eDProcessMessage = "Changed"
				Else
					eDProcessMessage = "Error In Change"
				End If
			Else
				eDProcessMessage = "Error In Change"
			End If

		Catch eDEx As Exception
			' OleDbConnection.Close does nothing on a connection that is already closed, so this
			' holds whether or not the failure came before Open.
			dradaRioProjectMDBConnection.Close()
			eDProcessMessage = "Error In Change"
		End Try

		' Reflects every step above, since the status only moves toward "Error In Change".
		If eDProcessMessage = "Error In Change" Then
			Call dradaRioTaskDLG(dradaRioErrorMsgHeader(11), "!! Project Upgradation Internal Error !!", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Failure", "Contact: www.vendor.example", MessageBoxIcon.Information)
			Exit Sub
		Else
			eDProjectUpgraded = True
			Call dradaRioTaskDLG(dradaRioErrorMsgHeader(7), "Project Is Upgraded", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Success", "www.vendor.example", MessageBoxIcon.Information)
			eDProcessMessage = "Processing Request...Completed"
			dradaRioDeskTopNotification(eDProcessMessage, eDProcessMessage, eDProcessMessage, 0, eDSBProgress)
		End If
	End Sub
#End Region

#End Region

#Region "Page Setup"
	''' <summary>
	''' Replacing PageSettings and PrinterSettings first means earlier choices are not shown again.
	''' The global receives the DialogResult of ShowDialog, not the chosen settings.
	''' </summary>
	Private Sub eDKRGBPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBPageSetup.Click, eDKCMPageSetup.Click
		eDPageSetupDlg.PageSettings = New System.Drawing.Printing.PageSettings
		eDPageSetupDlg.PrinterSettings = New System.Drawing.Printing.PrinterSettings
		eDPageSetupDlg.ShowNetwork = False
		dradaRioGlobals.dradaRioPageSetupSettings = eDPageSetupDlg.ShowDialog()
	End Sub
#End Region

#Region "Print"
	''' <summary>
	''' Printing from the main ribbon only directs the user to each tool's own print facility.
	''' </summary>
	Private Sub eDKRGBPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDKRGBPrint.Click
		Call dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "Use Print/Report Facility Of Individual Tool", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.vendor.example", MessageBoxIcon.Information)
	End Sub
#End Region

#Region "Print Preview"
	''' <summary>
	''' Behaves the same as Print: it only shows the notice.
	''' </summary>
	Private Sub eDKRGBPrintPreviewB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eDKRGBPrintPreviewB.Click
		Call dradaRioTaskDLG(dradaRioErrorMsgHeader(10), "Use Print/Report Facility Of Individual Tool", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "Contact Software Administrator", "www.vendor.example", MessageBoxIcon.Information)
	End Sub
#End Region

#End Region

#Region "Toggle Theme"

#Region "Toggle eDKRGBStyleWin10Light"
	''' <summary>
	''' The light and dark items act as a pair. Unchecking light selects the Black palette and
	''' checks dark, so exactly one stays checked. The status bar colour is read from the navigator
	''' after the palette change so that it matches the new theme.
	''' </summary>
	Private Sub eDKRGBStyleWin10Light_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBStyleWin10Light.Click
		If eDKRGBStyleWin10Light.Checked Then
			Me.eDKryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Silver
			eDKRGBStyleWin10Dark.Checked = False
		Else
			Me.eDKryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Black
			eDKRGBStyleWin10Dark.Checked = True
		End If
		eDBarStatus.BackColor = eDMainNavigator.StateCommon.Back.GetBackColor1(eDMainNavigator.PaletteMode)
	End Sub
#End Region

#Region "Toggle eDKRGBStyleWin10Dark"
	''' <summary>
	''' Mirror of the light toggle, with the palettes swapped.
	''' </summary>
	Private Sub eDKRGBStyleWin10Dark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBStyleWin10Dark.Click
		If eDKRGBStyleWin10Dark.Checked Then
			Me.eDKryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Black
			eDKRGBStyleWin10Light.Checked = False
		Else
			Me.eDKryptonManager.GlobalPaletteMode = PaletteModeManager.Office2010Silver
			eDKRGBStyleWin10Light.Checked = True
		End If
		eDBarStatus.BackColor = eDMainNavigator.StateCommon.Back.GetBackColor1(eDMainNavigator.PaletteMode)
	End Sub
#End Region

#Region "Calculator Show"
	''' <summary>
	''' Calculator visibility follows the item's checked state.
	''' </summary>
	Private Sub eDCalculatorShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBCalculatorShow.Click
		If eDKRGBCalculatorShow.Checked Then
			eDKProjectToolsF.eDCalculator.Visible = True
		Else
			eDKProjectToolsF.eDCalculator.Visible = False
		End If
	End Sub
#End Region

#Region "Power Calculator Show"
	''' <summary>
	''' Works the same way for the power calculator panel.
	''' </summary>
	Private Sub eDPowerCalculatorShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eDKRGBPowerCalculatorShow.Click
		If eDKRGBPowerCalculatorShow.Checked Then
			eDKProjectToolsF.eDKNPowerCalculator.Visible = True
		Else
			eDKProjectToolsF.eDKNPowerCalculator.Visible = False
		End If
	End Sub
#End Region

#End Region

#Region "Menu Show"

#Region "Open Ribbon Button"
	''' <summary>
	''' Acts only when raised by a ContextMenuStrip, and branches on the selected ribbon tab's text.
	''' Each typed For Each casts every menu entry, so the menu must hold only ToolStripMenuItem
	''' entries.
	''' </summary>
	Private Sub eDOpenRibbonButton(ByVal sender As System.Object, ByVal e As System.EventArgs)
		If TypeOf sender Is ContextMenuStrip Then
			eDContextMenuStrip = sender

			' On the tools tab, each selected item is checked and opened by its text, with no test
			' for whether it is already open.
			If eDKRibbon.SelectedTab.Text = eDKRTTools.Text Then
				For Each eDItem As ToolStripMenuItem In eDContextMenuStrip.Items
					If eDItem.Selected = True Then
						eDItem.Checked = True
						eDKProjectToolsF.eDProjectToolsOpen(eDItem.Text)
					End If
				Next
			ElseIf eDKRibbon.SelectedTab.Text = eDKRTLibrary.Text Then
				Call dradaRioDeskTopNotification("Processing...", "Library Open", "Processing Request...", 0, eDSBProgress)

				For Each eDItem As ToolStripMenuItem In eDContextMenuStrip.Items
					If eDItem.Selected = True Then
						' On the library tabs, a checked item counts as already open and only
						' shows a notice.
						If eDItem.Checked = True Then
							Call dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Library Is Open", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "", "www.vendor.example", MessageBoxIcon.Information)
						Else
							eDItem.Checked = True
							' eDKForm keeps only the latest library form. Tag holds the DataTable
							' named by the item text, and that lookup yields Nothing when no such
							' table exists.
							eDKForm = New eDeExcel
							eDKForm.Tag = dradaRioLibraryDataSet.Tables(eDItem.Text)
							eDKForm.Show(Me)
							AddHandler eDKForm.Disposed, AddressOf eDLibraryF_Disposed
						End If
					End If
				Next

			ElseIf eDKRibbon.SelectedTab.Text = eDKRTDeviceLibrary.Text Then
				Call dradaRioDeskTopNotification("Processing...", "Device Library Open", "Processing Request...", 0, eDSBProgress)

				For Each eDItem As ToolStripMenuItem In eDContextMenuStrip.Items
					If eDItem.Selected = True Then
						If eDItem.Checked = True Then
							Call dradaRioTaskDLG(dradaRioErrorMsgHeader(1), "Library Is Open", MessageBoxIcon.Information, "Ok", "NoYes", "NoNo", "NoCancel", "NoClose", "NoRetry", "NoRadioButton", "NoCommandButton", "NoCheckBox", False, "", "www.vendor.example", MessageBoxIcon.Information)
						Else
							eDItem.Checked = True
							eDKForm = New eDeExcel
							' Same as the library branch, but it reads from the device library
							' dataset and attaches the device library Disposed handler.
							eDKForm.Tag = dradaRioDeviceLibraryDataSet.Tables(eDItem.Text)
							eDKForm.Show(Me)
							AddHandler eDKForm.Disposed, AddressOf eDDeviceLibraryF_Disposed
						End If
					End If
				Next

			End If

		End If

	End Sub
#End Region

#End Region

End Class

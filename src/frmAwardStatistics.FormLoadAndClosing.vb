' Starts and shuts down the award statistics window, with Option Compare Text making string
' comparisons in this file case-insensitive. On load it prepares program and entity data, gets the
' setup data from file or from the setup form, and makes sure the log file exists. It then fills
' the entity grid, shows the window, loads the log, and sets default selections. On closing it
' offers to revert mode mask edits to the snapshot taken after the log loaded, then saves setup
' data. Both handlers pass any exception to LogException, set AbortProgram and call
' ExitProgram(False).
Option Compare Text

Partial Public Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are declared WithEvents so that Handles clauses elsewhere in the partial class can
    ''' bind to their events.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dataChartWorked As System.Windows.Forms.DataGridView
    Friend WithEvents dataChartConfirmed As System.Windows.Forms.DataGridView
    Friend WithEvents col_Entity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Mixed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_CW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Phone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_RTTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBlank2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBlank1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents picMap As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents lineTic00 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic30 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic40 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic25 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic50 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic05 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic45 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lineTic35 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents grpMethod As System.Windows.Forms.GroupBox
    Friend WithEvents btneQSL As System.Windows.Forms.Button
    Friend WithEvents btnLOTW As System.Windows.Forms.Button
    Friend WithEvents btnCard As System.Windows.Forms.Button
    Friend WithEvents btnBureau As System.Windows.Forms.Button
    Friend WithEvents btnDirect As System.Windows.Forms.Button
    Friend WithEvents btnElectronic As System.Windows.Forms.Button
    Friend WithEvents pnlLoadProgress As System.Windows.Forms.Panel
    Friend WithEvents lblLoadProgressCaption As System.Windows.Forms.Label
    Friend WithEvents barLogProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents chkDeletedEntities As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDonate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblHeaderChallenge As System.Windows.Forms.Label
    Friend WithEvents pnlChallenge As System.Windows.Forms.Panel
    Friend WithEvents lblChallenge As System.Windows.Forms.Label

    Private Sub frmAwardStats_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' A minimized window reports a placeholder location, so the position is stored only
            ' when the window is not minimized.
            If WindowState <> FormWindowState.Minimized Then WindowPosition = Location
            ' When startup or an earlier error has set AbortProgram, nothing is saved, so a failed
            ' run does not write setup data.
            If Not AbortProgram Then
                If MasksChanged() = True Then
                    If MsgBox("You have made changes to the mode masks." & vbCrLf & vbCrLf & _
                        "Do you want to make these changes permanent?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, _
                        "SAVE MASK CHANGES?") = MsgBoxResult.No Then
                        ' Answering No restores SavedMasks, the snapshot taken at the end of a
                        ' successful load, before SaveSetupData writes. Answering Yes leaves the
                        ' edited masks in place to be saved.
                        SetupData.Masks = SavedMasks
                    End If
                End If
                SaveSetupData()
            End If

        Catch ex As System.Exception
            ' An error while closing is logged and the program exits without a further save
            ' attempt.
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub


    Private Sub frmAwardStats_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim strTemp As String, enmResponse As System.Windows.Forms.DialogResult
        Dim shtEntity As UInt16

        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        Try

            strTemp = CStr("" = Nothing)
            enmResponse = System.Windows.Forms.DialogResult.None
            ' IsStartup stays True until every load step has succeeded, because it is cleared only
            ' at the end of the Try block.
            IsStartup = True

            Call InitASCII()
            Call InitializeProgramInfo(2)
            Me.Text = MyTitle & " (Version " & MyVersion & ")"

            Call DisplayDonationScreen(True, True)

            'Display startup screen.
            Call frmSplash.Display(MyTitle, "Version " & MyVersion, "Quality Software by " & vbCrLf & _
                "Bluefield Labs", MyCopyright, enumPosition.POSITION_CENTER, False, False)

            ' Entities must be loaded before the entity list is filled below, and the ADIF mode
            ' list before any log's {ADIF} mask is read.
            Call LoadDXCCentities()
            Call InitADIF()

            'Load setup data or get it from the user.
            SetupFileName = MyDataPath & MyName & ".xml"
            ' If the setup file exists but fails to load, the program ends either way. Yes deletes
            ' the file, so the next start takes the setup-form branch. No throws, and the Catch
            ' block logs the error.
            If My.Computer.FileSystem.FileExists(SetupFileName) Then
                ' strTemp carries the error text from LoadSetupData into the message shown to the
                ' user.
                If LoadSetupData(False, strTemp) = False Then
                    If MsgBox("Error loading setup data!" & vbCrLf & vbCrLf & _
                           "ERROR:  " & strTemp & vbCrLf & vbCrLf & _
                           "Do you want to reset the setup data file?", _
                           MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, _
                           "SETUP DATA LOAD ERROR!") = MsgBoxResult.Yes Then
                        My.Computer.FileSystem.DeleteFile(SetupFileName)
                        AbortProgram = True
                        ExitProgram(False)
                    Else
                        Throw New System.ApplicationException("Error reading setup file.  Program will terminate." & vbCrLf & vbCrLf & _
                                          "ERROR:  " & strTemp)
                    End If
                End If
            Else
                ' With no setup file, the setup form is shown, and its data is saved only on OK.
                ' If it is cancelled, the log-file loop below still catches a missing log file.
                enmResponse = frmSetup.ShowDialog
                If enmResponse = Windows.Forms.DialogResult.OK Then Call SaveSetupData()
            End If

            'Initialize entity table and tables in main form.
            FormatDisplay()

            'Load & verify log data.
            Do While My.Computer.FileSystem.FileExists(SetupData.LogFileName) = False
                strTemp = "Log data file cannot be found!" & vbCrLf & vbCrLf & _
                "Do you want to select a new log data file?  " & vbCrLf & vbCrLf & _
                "If you select ""No"", the program will terminate." & vbCrLf & vbCrLf & _
                "If you select ""Cancel"", the setup data file will be reset & the program will terminate."
                ' The loop repeats until SetupData.LogFileName names an existing file. Yes reopens
                ' the setup form, No ends the program, and Cancel deletes the setup file before
                ' ending.
                Select Case MsgBox(strTemp, MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Critical, "LOG DATA FILE NOT FOUND!")
                    Case MsgBoxResult.Yes
                        enmResponse = frmSetup.ShowDialog
                        If enmResponse = Windows.Forms.DialogResult.OK Then Call SaveSetupData()
                    Case MsgBoxResult.No
                        AbortProgram = True
                        ExitProgram(False)
                    Case MsgBoxResult.Cancel
                        If My.Computer.FileSystem.FileExists(SetupFileName) Then My.Computer.FileSystem.DeleteFile(SetupFileName)
                        AbortProgram = True
                        ExitProgram(False)
                End Select
                ' Setup data is reloaded on every pass so the loop condition sees the log file
                ' name as it was saved. A reload failure throws to the Catch block.
                If LoadSetupData(False, strTemp) = False Then
                    Throw New System.ApplicationException("Error loading setup data!" & vbCrLf & vbCrLf & _
                                          strTemp)
                End If
            Loop
            LoadMapData()

            ' The 700 by 392 bitmap is the drawing surface behind the map. gMap draws on this
            ' image, so replacing picMap.Image would leave gMap drawing on the old bitmap.
            picMap.Image = New Bitmap(700, 392)
            gMap = Graphics.FromImage(picMap.Image)

            dataDXCClist.Rows.Clear()
            ' Entities are numbered from 1 but grid rows from 0, so entity 1 fills row 0. With
            ' NrEntities at 0 the loop does not run.
            For shtEntity = 1 To NrEntities
                dataDXCClist.Rows.Add()
                dataDXCClist.Rows(shtEntity - 1).Cells(0).Value = DXCCentities(shtEntity).EntityName
                ' The row Tag keeps the entity code, so a selected row can be mapped back to its
                ' entity without relying on row order.
                dataDXCClist.Rows(shtEntity - 1).Tag = DXCCentities(shtEntity).EntityCode
                If DXCCentities(shtEntity).IsDeleted = True Then
                    ' Deleted entities are shaded khaki, and all others get a white background.
                    dataDXCClist.Rows(shtEntity - 1).Cells(0).Style.BackColor = Color.Khaki
                Else
                    dataDXCClist.Rows(shtEntity - 1).Cells(0).Style.BackColor = Color.White
                End If
            Next

            ' The splash screen closes only after the setup, entity and map loading, so it stays
            ' up while that work runs.
            Call frmSplash.Close()
            Call frmSplash.Dispose()

            Location = WindowPosition
            ' The saved position is restored, but the size is always reset to 972 by 524.
            Size = New System.Drawing.Size(972, 524)
            Me.Show()

            pnlLoadProgress.Location = New Drawing.Point(160, 200)

            ' Activating and refreshing paints the shown form before LoadLogData runs on the same
            ' thread.
            Me.Activate()
            Me.Refresh()

            ' This retries until LoadLogData succeeds. Each Yes reopens the setup form before the
            ' next attempt, and No ends the program.
            Do Until LoadLogData(strTemp) = True
                If MsgBox("Error loading log data!" & vbCrLf & vbCrLf & _
                          strTemp & vbCrLf & vbCrLf & _
                          "Do you want to go to the set-up form?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "LOG DATA ERROR!") = MsgBoxResult.Yes Then
                    enmResponse = frmSetup.ShowDialog()
                Else
                    AbortProgram = True
                    ExitProgram(False)
                End If
            Loop
            ' This snapshot of the masks is what the closing handler restores when the user
            ' declines to keep mask changes. FormatDisplay runs again now that the log data is
            ' loaded.
            SavedMasks = SetupData.Masks
            FormatDisplay()
            Call DisplayLogData()

            ' The defaults are any band and mixed mode, with both the Card and LOTW confirmation
            ' methods selected.
            SelectedBand = enumBand.BAND_Any
            SelectedMode = enumMode.MODE_Mixed
            SelectedMethod(enumMethod.Card) = True
            SelectedMethod(enumMethod.LOTW) = True
            IsStartup = False

        Catch ex As System.Exception
            ' Any failure during loading is logged and ends the program. Because AbortProgram is
            ' set, the closing handler skips saving.
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub

End Class

Option Explicit On

''' <summary>
''' The setup dialog: log file, field mapping, mode masks, confirmation rules and colours. It
''' shows SetupData when it opens and writes it back only on OK; its callers save it.
''' </summary>
Public Class frmSetup

    ''' <summary>
    ''' SetupData as it was when the dialog opened, put back unless the dialog ends with OK.
    ''' </summary>
    Private SavedSetupData As strucSetupData

    ''' <summary>
    ''' VisibleChanged fires when the dialog is hidden as well as when it is shown. This handler and
    ''' btnOK_Click mirror each other control for control, so a setting added to one must be added
    ''' to the other.
    ''' </summary>
    Private Sub frmSetup_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Try
            ' The dialog can be shown again without being rebuilt, so it is filled each time it
            ' appears rather than once on Load.
            If Not Me.Visible Then Exit Sub
            ' The snapshot is taken before LoadSetupData may fill in defaults. A later Cancel
            ' therefore restores SetupData as it was before those defaults, not the defaults
            ' themselves.
            SavedSetupData = SetupData
            ' First use: with no setup file yet, LoadSetupData leaves every setting empty and gives
            ' the colours their defaults.
            If Not My.Computer.FileSystem.FileExists(SetupFileName) Then LoadSetupData(False)

            ' A stored value that is not in the list leaves the combo with no selection.
            ' btnOK_Click then writes back whatever cboLogFileType.Text holds at that moment.
            SelectItem(cboLogFileType, SetupData.LogFileType)
            txtLogFileName.Text = SetupData.LogFileName
            txtLogTable.Text = SetupData.LogTable

            ' These field names and masks are copied as text with no check here; any validation is
            ' left to the code that reads SetupData.
            txtFrequencyField.Text = SetupData.FrequencyField
            SelectItem(cboFrequencyType, SetupData.FrequencyType)
            txtModeField.Text = SetupData.ModeField
            txtEntityField.Text = SetupData.EntityField
            txtStateField.Text = SetupData.StateField

            txtCWmask.Text = SetupData.Masks.CWmask
            txtPhoneMask.Text = SetupData.Masks.PhoneMask
            txtRTTYmask.Text = SetupData.Masks.RTTYmask
            txtDigitalMask.Text = SetupData.Masks.DigitalMask

            ' Each confirmation kind has the same five controls: field 1 and mask 1, the AndOr
            ' choice joining them, then field 2 and mask 2.
            txtCardField1.Text = SetupData.ConfirmedCardField1
            txtCardMask1.Text = SetupData.ConfirmedCardMask1
            SelectItem(cboCardAndOr, SetupData.ConfirmedCardAndOr)
            txtCardField2.Text = SetupData.ConfirmedCardField2
            txtCardMask2.Text = SetupData.ConfirmedCardMask2

            txtDirectField1.Text = SetupData.ConfirmedDirectField1
            txtDirectMask1.Text = SetupData.ConfirmedDirectMask1
            SelectItem(cboDirectAndOr, SetupData.ConfirmedDirectAndOr)
            txtDirectField2.Text = SetupData.ConfirmedDirectField2
            txtDirectMask2.Text = SetupData.ConfirmedDirectMask2

            txtBureauField1.Text = SetupData.ConfirmedBureauField1
            txtBureauMask1.Text = SetupData.ConfirmedBureauMask1
            SelectItem(cboBureauAndOr, SetupData.ConfirmedBureauAndOr)
            txtBureauField2.Text = SetupData.ConfirmedBureauField2
            txtBureauMask2.Text = SetupData.ConfirmedBureauMask2

            txtElectronicField1.Text = SetupData.ConfirmedElectronicField1
            txtElectronicMask1.Text = SetupData.ConfirmedElectronicMask1
            SelectItem(cboElectronicAndOr, SetupData.ConfirmedElectronicAndOr)
            txtElectronicField2.Text = SetupData.ConfirmedElectronicField2
            txtElectronicMask2.Text = SetupData.ConfirmedElectronicMask2

            txtLOTWField1.Text = SetupData.ConfirmedLOTWField1
            txtLOTWMask1.Text = SetupData.ConfirmedLOTWMask1
            SelectItem(cboLOTWAndOr, SetupData.ConfirmedLOTWAndOr)
            txtLOTWField2.Text = SetupData.ConfirmedLOTWField2
            txtLOTWMask2.Text = SetupData.ConfirmedLOTWMask2

            txteQSLField1.Text = SetupData.ConfirmedeQSLField1
            txteQSLMask1.Text = SetupData.ConfirmedeQSLMask1
            SelectItem(cboeQSLAndOr, SetupData.ConfirmedeQSLAndOr)
            txteQSLField2.Text = SetupData.ConfirmedeQSLField2
            txteQSLMask2.Text = SetupData.ConfirmedeQSLMask2

            ' Colours are stored as the decimal text of Color.ToArgb, as written by btnOK_Click.
            ' Opaque red, for example, is saved as "-65536"; Val gives -65536, CInt keeps it, and
            ' FromArgb rebuilds opaque red. Text that does not start with a number makes Val
            ' return 0, which FromArgb turns into fully transparent black. A value outside the
            ' Int32 range makes CInt throw, and the Catch below handles it.
            lblNeededColor.BackColor = Color.FromArgb(CInt(Val(SetupData.NeededColor)))
            lblWorkedColor.BackColor = Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
            lblConfirmedColor.BackColor = Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
            lblMainWindowColor.BackColor = Color.FromArgb(CInt(Val(SetupData.MainWindowColor)))
            lblProgressBarColor.BackColor = Color.FromArgb(CInt(Val(SetupData.ProgressBarColor)))
            lblButtonHighlightColor.BackColor = Color.FromArgb(CInt(Val(SetupData.ButtonHighlightColor)))
            lblWASmapColor.BackColor = Color.FromArgb(CInt(Val(SetupData.WASmapColor)))
            lblWASlistColor.BackColor = Color.FromArgb(CInt(Val(SetupData.WASlistColor)))
            lblDXCCchartColor.BackColor = Color.FromArgb(CInt(Val(SetupData.DXCCchartColor)))
            lblDXCClistColor.BackColor = Color.FromArgb(CInt(Val(SetupData.DXCClistColor)))
        Catch ex As Exception
            ' Any failure while filling the controls, such as the CInt overflow above, takes this
            ' path instead of showing a partly filled dialog.
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' This runs on every close, OK included. It keeps the edits only because btnOK_Click sets
    ''' DialogResult to OK before calling Close.
    ''' </summary>
    Private Sub frmSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel, Escape and the window's close box all leave SetupData as it was.
        If Me.DialogResult <> Windows.Forms.DialogResult.OK Then SetupData = SavedSetupData
    End Sub

    ''' <summary>
    ''' The browse dialog starts at whatever path is in the text box. Cancelling it leaves the text
    ''' unchanged, and nothing reaches SetupData until OK.
    ''' </summary>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Try
            dlgOpenLog.FileName = txtLogFileName.Text
            If dlgOpenLog.ShowDialog() = Windows.Forms.DialogResult.OK Then txtLogFileName.Text = dlgOpenLog.FileName
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' Each colour swatch opens the colour picker preset with its own colour.
    ''' </summary>
    Private Sub lblColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNeededColor.Click, lblWorkedColor.Click, lblConfirmedColor.Click, lblMainWindowColor.Click, lblProgressBarColor.Click, lblButtonHighlightColor.Click, lblWASmapColor.Click, lblWASlistColor.Click, lblDXCCchartColor.Click, lblDXCClistColor.Click
        Try
            ' Only the swatch labels listed in Handles are wired to this handler, so the cast from
            ' sender always meets a Label.
            Dim Swatch As Label = CType(sender, Label)

            dlgColorPicker.SelectedColor = Swatch.BackColor
            ' Only the swatch's BackColor changes here. btnOK_Click later reads it back into
            ' SetupData, so a colour picked and then cancelled with the dialog's Cancel is
            ' discarded.
            If dlgColorPicker.ShowDialog() = Windows.Forms.DialogResult.OK Then Swatch.BackColor = dlgColorPicker.SelectedColor
            ' The picker adds its colour labels on Load, so each use gets a fresh one.
            dlgColorPicker.Dispose()
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' Every control is copied back into SetupData here; saving SetupData to disk is left to the
    ''' callers. Combo boxes are read through Text, so the saved value is the text the combo shows.
    ''' If nothing is selected, that is whatever its Text property holds.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            SetupData.LogFileType = cboLogFileType.Text
            SetupData.LogFileName = txtLogFileName.Text
            SetupData.LogTable = txtLogTable.Text

            SetupData.FrequencyField = txtFrequencyField.Text
            SetupData.FrequencyType = cboFrequencyType.Text
            SetupData.ModeField = txtModeField.Text
            SetupData.EntityField = txtEntityField.Text
            SetupData.StateField = txtStateField.Text

            SetupData.Masks.CWmask = txtCWmask.Text
            SetupData.Masks.PhoneMask = txtPhoneMask.Text
            SetupData.Masks.RTTYmask = txtRTTYmask.Text
            SetupData.Masks.DigitalMask = txtDigitalMask.Text

            SetupData.ConfirmedCardField1 = txtCardField1.Text
            SetupData.ConfirmedCardMask1 = txtCardMask1.Text
            SetupData.ConfirmedCardAndOr = cboCardAndOr.Text
            SetupData.ConfirmedCardField2 = txtCardField2.Text
            SetupData.ConfirmedCardMask2 = txtCardMask2.Text

            SetupData.ConfirmedDirectField1 = txtDirectField1.Text
            SetupData.ConfirmedDirectMask1 = txtDirectMask1.Text
            SetupData.ConfirmedDirectAndOr = cboDirectAndOr.Text
            SetupData.ConfirmedDirectField2 = txtDirectField2.Text
            SetupData.ConfirmedDirectMask2 = txtDirectMask2.Text

            SetupData.ConfirmedBureauField1 = txtBureauField1.Text
            SetupData.ConfirmedBureauMask1 = txtBureauMask1.Text
            SetupData.ConfirmedBureauAndOr = cboBureauAndOr.Text
            SetupData.ConfirmedBureauField2 = txtBureauField2.Text
            SetupData.ConfirmedBureauMask2 = txtBureauMask2.Text

            SetupData.ConfirmedElectronicField1 = txtElectronicField1.Text
            SetupData.ConfirmedElectronicMask1 = txtElectronicMask1.Text
            SetupData.ConfirmedElectronicAndOr = cboElectronicAndOr.Text
            SetupData.ConfirmedElectronicField2 = txtElectronicField2.Text
            SetupData.ConfirmedElectronicMask2 = txtElectronicMask2.Text

            SetupData.ConfirmedLOTWField1 = txtLOTWField1.Text
            SetupData.ConfirmedLOTWMask1 = txtLOTWMask1.Text
            SetupData.ConfirmedLOTWAndOr = cboLOTWAndOr.Text
            SetupData.ConfirmedLOTWField2 = txtLOTWField2.Text
            SetupData.ConfirmedLOTWMask2 = txtLOTWMask2.Text

            SetupData.ConfirmedeQSLField1 = txteQSLField1.Text
            SetupData.ConfirmedeQSLMask1 = txteQSLMask1.Text
            SetupData.ConfirmedeQSLAndOr = cboeQSLAndOr.Text
            SetupData.ConfirmedeQSLField2 = txteQSLField2.Text
            SetupData.ConfirmedeQSLMask2 = txteQSLMask2.Text

            ' ToArgb packs alpha, red, green and blue into one signed Int32. Opaque colours
            ' therefore come out negative, and frmSetup_VisibleChanged reads them back with Val
            ' and FromArgb.
            SetupData.NeededColor = CStr(lblNeededColor.BackColor.ToArgb)
            SetupData.WorkedColor = CStr(lblWorkedColor.BackColor.ToArgb)
            SetupData.ConfirmedColor = CStr(lblConfirmedColor.BackColor.ToArgb)
            SetupData.MainWindowColor = CStr(lblMainWindowColor.BackColor.ToArgb)
            SetupData.ProgressBarColor = CStr(lblProgressBarColor.BackColor.ToArgb)
            SetupData.ButtonHighlightColor = CStr(lblButtonHighlightColor.BackColor.ToArgb)
            SetupData.WASmapColor = CStr(lblWASmapColor.BackColor.ToArgb)
            SetupData.WASlistColor = CStr(lblWASlistColor.BackColor.ToArgb)
            SetupData.DXCCchartColor = CStr(lblDXCCchartColor.BackColor.ToArgb)
            SetupData.DXCClistColor = CStr(lblDXCClistColor.BackColor.ToArgb)

            ' DialogResult must be OK before Close runs. Otherwise frmSetup_FormClosing would put
            ' back the snapshot and undo every assignment above.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' Setting Cancel makes frmSetup_FormClosing restore the snapshot, the same as Escape or the
    ''' close box.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Selects the list entry that matches Value in any letter case, or none.
    ''' </summary>
    Private Sub SelectItem(ByVal List As ComboBox, ByVal Value As String)
        ' FindStringExact ignores letter case and returns the first matching entry, or -1 when
        ' there is none. Setting SelectedIndex to -1 clears any earlier selection, so a stale
        ' choice from a previous showing does not survive.
        List.SelectedIndex = List.FindStringExact(Value)
    End Sub

End Class

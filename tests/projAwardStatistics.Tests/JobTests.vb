Imports System.IO

''' <summary>
''' One test for each job the program offers, run through the main form as the program joins it,
''' on the sample log (see the README): Any band, Mixed, Card and LOTW selected at start.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Finds the DXCC list row whose Tag holds the given entity code. First throws when no row has
    ''' that code, so an entity missing from the list fails the calling test with an exception
    ''' rather than returning Nothing. Every row's Tag must convert with CUShort.
    ''' </summary>
    Private Shared Function RowOf(Form As frmAwardStatistics, EntityCode As UShort) As DataGridViewRow
        Return Form.dataDXCClist.Rows.Cast(Of DataGridViewRow).First(Function(r) CUShort(r.Tag) = EntityCode)
    End Function

    ''' <summary>
    ''' Colours are compared as ARGB integers because Color equality also compares the known-colour
    ''' name, so a BackColor set from an ARGB number would not equal Color.Green itself. Pink and
    ''' Yellow are also the needed and worked defaults that the setup tests read back.
    ''' </summary>
    Private Shared ReadOnly Confirmed As Integer = Color.Green.ToArgb
    Private Shared ReadOnly Worked As Integer = Color.Yellow.ToArgb
    Private Shared ReadOnly Needed As Integer = Color.Pink.ToArgb

    <Fact>
    Public Sub StartShowsTheDonationScreenThenTheLogOnTheWasMap()
        ' StartProgram's callback works the donation screen shown at start; ticking the box and
        ' closing it lets the start go on to the main form.
        Dim Form As frmAwardStatistics = StartProgram(Sub(Donate)
                                                          Donate.chkDonate.Checked = True
                                                          Donate.btnClose.PerformClick()
                                                      End Sub)
        Dim Shown As String = ""

        Try
            Assert.Equal("Award Statistics (Version 1.0.0)", Form.Text)
            Assert.Equal("WAS Map", Form.tabAwards.SelectedTab.Text)
            ' SelectedBand, SelectedMode and SelectedMethod are read by name. SelectedMethod takes
            ' the method as an index and answers for that method alone, so the start selection is
            ' Card and LOTW on with eQSL off.
            Assert.Equal(enumBand.BAND_Any, CType(GetProp(Form, "SelectedBand"), enumBand))
            Assert.Equal(enumMode.MODE_Mixed, CType(GetProp(Form, "SelectedMode"), enumMode))
            Assert.True(CBool(GetProp(Form, "SelectedMethod", enumMethod.Card)))
            Assert.True(CBool(GetProp(Form, "SelectedMethod", enumMethod.LOTW)))
            Assert.False(CBool(GetProp(Form, "SelectedMethod", enumMethod.eQSL)))
            ' The sample log holds 14 contacts. With any band, mixed mode and Card or LOTW, they
            ' cover 8 states, the count the later tests start from.
            Assert.Equal(14, LogData.Length)
            Assert.Equal("Worked = 8", Form.lblWorked.Text)
            ' By the time StartProgram returns, the splash screen has been closed, so no frmSplash
            ' is left among the open forms.
            Assert.False(Application.OpenForms.OfType(Of frmSplash).Any())
            ' "Don't show again" was ticked, so the next start skips the screen.
            GetRegistryKeyValue(DonationKeyName, DonationKeyValue, Shown)
            Assert.False(IsTrue(Shown))
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SetupOnFirstUseStartsFromDefaultColoursAndOkKeepsWhatWasEnteredThroughTheSetupFile()
        ' An empty data folder means there is no setup file yet, so the dialog opens on the
        ' default colours and an empty log file name.
        NewDataFolder()
        Dim Dialog As New frmSetup()

        Dialog.Show()
        Assert.Equal(Color.Pink.ToArgb, Dialog.lblNeededColor.BackColor.ToArgb)
        Assert.Equal(Color.Silver.ToArgb, Dialog.lblMainWindowColor.BackColor.ToArgb)
        Assert.Equal("", Dialog.txtLogFileName.Text)
        ' FindStringExact returns the index of the item whose text equals XML exactly, or -1,
        ' which would leave the combo box with no selection.
        Dialog.cboLogFileType.SelectedIndex = Dialog.cboLogFileType.FindStringExact(XML)
        Dialog.txtLogFileName.Text = "/logs/station.xml"
        Dialog.txtLogTable.Text = "QSOs"
        Dialog.txtFrequencyField.Text = "FREQ"
        Dialog.cboFrequencyType.SelectedIndex = Dialog.cboFrequencyType.FindStringExact(MHz)
        Dialog.txtCWmask.Text = "CW|PCW"
        Dialog.txtBureauField1.Text = "QSL_RCVD"
        Dialog.txtBureauMask1.Text = "Y"
        Dialog.cboBureauAndOr.SelectedIndex = Dialog.cboBureauAndOr.FindStringExact("AND")
        Dialog.txtBureauField2.Text = "QSL_RCVD_VIA"
        Dialog.txtBureauMask2.Text = "B"
        ' OK copies the fields into SetupData in memory. The test then saves it and sets SetupData
        ' to Nothing, so LoadSetupData(False) must rebuild it from the file; the checks below
        ' prove that what was typed survives the round trip.
        Dialog.btnOK.PerformClick()

        Assert.Equal(DialogResult.OK, Dialog.DialogResult)
        SaveSetupData()
        SetupData = Nothing
        Assert.True(LoadSetupData(False))
        Assert.Equal(XML, SetupData.LogFileType)
        Assert.Equal("/logs/station.xml", SetupData.LogFileName)
        Assert.Equal("QSOs", SetupData.LogTable)
        Assert.Equal(MHz, SetupData.FrequencyType)
        Assert.Equal("CW|PCW", SetupData.Masks.CWmask)
        Assert.Equal("AND", SetupData.ConfirmedBureauAndOr)
        Assert.Equal("B", SetupData.ConfirmedBureauMask2)
        ' Colours are stored as the decimal text of their ARGB value, so the untouched needed
        ' colour reads back as Pink's number.
        Assert.Equal(CStr(Color.Pink.ToArgb), SetupData.NeededColor)
    End Sub

    <Fact>
    Public Sub FileSetupTwiceChangesAMaskAndTheDisplayFollowsEachTime()
        Dim Form As frmAwardStatistics = StartProgram()

        Try
            ' CT was worked on CW only: without a CW mask that matches, it is needed.
            WithDialogs(Of frmSetup)(Sub() Form.mnuSetup.PerformClick(),
                                     Sub(Dialog)
                                         Dialog.txtCWmask.Text = "XX"
                                         Dialog.btnOK.PerformClick()
                                     End Sub)
            ' The sample's CT contact (20m CW, card confirmed, as the ADIF test shows) is its only
            ' one for that state. Once "XX" stops matching CW, the state falls to needed and
            ' Worked drops from 8 to 7.
            Assert.Equal(Needed, Form.lblCT.BackColor.ToArgb)
            Assert.Equal("Worked = 7", Form.lblWorked.Text)

            WithDialogs(Of frmSetup)(Sub() Form.mnuSetup.PerformClick(),
                                     Sub(Dialog)
                                         Dialog.txtCWmask.Text = "CW"
                                         Dialog.btnOK.PerformClick()
                                     End Sub)
            ' Putting "CW" back lets the same card confirmation count again, so the label returns
            ' to the confirmed colour without a restart.
            Assert.Equal(Confirmed, Form.lblCT.BackColor.ToArgb)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LoadAnAdifLog()
        UseSampleLog()
        Dim Form As frmAwardStatistics = NewMainForm()

        ' LoadADIlog takes a ByRef message, passed here as an empty string, and returns True when
        ' the sample ADIF file was read.
        Assert.True(CBool(Run(Form, "LoadADIlog", "")))
        Assert.Equal(14, LogData.Length)
        Assert.Equal(enumBand.BAND_20m, LogData(0).Band)
        Assert.Equal(enumMode.MODE_CW, LogData(0).Mode)
        Assert.Equal(291US, LogData(0).Entity)
        Assert.Equal(GetStateNr("CT"), LogData(0).State)
        ' Status is kept per confirmation method: this contact is confirmed by card but only
        ' worked on LOTW.
        Assert.Equal(enumStatus.STATUS_Confirmed, LogData(0).Status(enumMethod.Card))
        Assert.Equal(enumStatus.STATUS_Worked, LogData(0).Status(enumMethod.LOTW))
        ' FT8 is Digital through the {ADIF} mask and ADIFspec.xml.
        Assert.Equal(enumMode.MODE_Digital, LogData(2).Mode)
    End Sub

    <Fact>
    Public Sub LoadAnXmlLogFromTheTableTheSetupNames()
        UseSampleLog()
        Dim Form As frmAwardStatistics = NewMainForm()
        Dim ErrMsg As String = ""

        ' LogTable builds a table named QSOs. Its first list gives the column names and each
        ' further string gives one row; WriteXml stores the table as the XML log that the setup
        ' then points at.
        LogTable("QSOs", "FREQ,MODE,DXCC,STATE,QSL_RCVD", "14.025,CW,291,NY,Y", "7.150,LSB,6,AK,N").WriteXml(MyDataPath & "log.xml")
        SetupData.LogFileType = XML
        SetupData.LogFileName = MyDataPath & "log.xml"
        SetupData.LogTable = "QSOs"
        SetupData.FrequencyField = "FREQ"
        ' With FREQ in MHz, 14.025 falls in 20m and 7.150 in 40m. LSB makes the second row Phone,
        ' and QSL_RCVD = Y confirms the first row by card.
        SetupData.FrequencyType = MHz

        Assert.True(CBool(Run(Form, "LoadLogData", ErrMsg)))
        Assert.Equal(2, LogData.Length)
        Assert.Equal(enumBand.BAND_40m, LogData(1).Band)
        Assert.Equal(enumMode.MODE_Phone, LogData(1).Mode)
        Assert.Equal(GetStateNr("NY"), LogData(0).State)
        Assert.Equal(enumStatus.STATUS_Confirmed, LogData(0).Status(enumMethod.Card))
    End Sub

    <Fact>
    Public Sub WasMapColoursTheStatesAndTheAlaskaAndHawaiiBoxes()
        Dim Form As frmAwardStatistics = StartProgram()
        Dim Map As Bitmap

        Try
            ' ScaleX and ScaleY turn degrees into map pixels, with longitudes passed as positive
            ' numbers for degrees west.
            Map = CType(Form.picMap.Image, Bitmap)
            ' Colorado (about 39N 105.5W) confirmed by card, Texas (31N 99W) worked on eQSL only.
            Assert.Equal(Confirmed, Map.GetPixel(CInt(Run(Form, "ScaleX", 105.5F)), CInt(Run(Form, "ScaleY", 39.0F))).ToArgb)
            Assert.Equal(Worked, Map.GetPixel(CInt(Run(Form, "ScaleX", 99.0F)), CInt(Run(Form, "ScaleY", 31.0F))).ToArgb)
            ' A point at 100W 44.5N, where the sample holds no contact, stays in the needed
            ' colour.
            Assert.Equal(Needed, Map.GetPixel(CInt(Run(Form, "ScaleX", 100.0F)), CInt(Run(Form, "ScaleY", 44.5F))).ToArgb)
            ' Alaska and Hawaii sit in boxes at fixed pixels: (25, 320) lies in the Alaska box,
            ' which is confirmed, and (25, 360) in the Hawaii box, which is worked.
            Assert.Equal(Confirmed, Map.GetPixel(25, 320).ToArgb)
            Assert.Equal(Worked, Map.GetPixel(25, 360).ToArgb)
            Assert.Equal("Confirmed = 5", Form.lblConfirmed.Text)
            ' The confirmed bar scales 50 states to the panel height less 2 pixels. A 202-pixel
            ' panel, for example, gives 5 × 200 / 50 = 20 pixels for 5 confirmed.
            Assert.Equal(CInt(5 * (Form.pnlProgress.Height - 2) / 50), Form.pnlConfirmedWAS.Height)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub WasListColoursEachStateLabel()
        Dim Form As frmAwardStatistics = StartProgram()

        Try
            ' Index 1 is the WAS List tab, where each state has its own label coloured by its
            ' status.
            Form.tabAwards.SelectedIndex = 1
            Assert.Equal(Confirmed, Form.lblCA.BackColor.ToArgb)
            Assert.Equal(Worked, Form.lblTX.BackColor.ToArgb)
            Assert.Equal(Needed, Form.lblNY.BackColor.ToArgb)
            Assert.Equal(Confirmed, Form.lblAK.BackColor.ToArgb)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DxccChartCountsEntitiesAndTheChallengeWithDeletedEntitiesOnRequest()
        Dim Form As frmAwardStatistics = StartProgram()

        Try
            Form.tabAwards.SelectedIndex = 2
            ' Across all bands in mixed mode, the sample reaches 8 entities worked and 5
            ' confirmed, 2 of them confirmed in RTTY. The challenge line counts 10 worked and 7
            ' confirmed.
            Assert.Equal("8", Form.lblMixedAnyBandWorked.Text)
            Assert.Equal("5", Form.lblMixedAnyBandConfirmed.Text)
            Assert.Equal("2", Form.lblRTTYAnyBandConfirmed.Text)
            Assert.Equal("10 Worked -- 7 Confirmed", Form.lblChallenge.Text)
            ' The sample holds one contact with a deleted entity (229), confirmed by card.
            Form.chkDeletedEntities.Checked = True
            ' The deleted entity 229 adds one to both the worked and the confirmed count.
            Assert.Equal("9", Form.lblMixedAnyBandWorked.Text)
            Assert.Equal("6", Form.lblMixedAnyBandConfirmed.Text)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DxccListShowsRttyAndDigitalContactsInTheRttyColumn()
        Dim Form As frmAwardStatistics = StartProgram()

        Try
            Form.tabAwards.SelectedIndex = 3
            ' Column 4 is the RTTY column, and Digital contacts show there too. An entity without
            ' either mode, such as 223, gets an empty cell.
            Assert.Equal("Worked", RowOf(Form, 110).Cells(4).Value)
            Assert.Equal("Confirmed", RowOf(Form, 230).Cells(4).Value)
            Assert.Equal("Confirmed", RowOf(Form, 339).Cells(4).Value)
            Assert.Equal("", RowOf(Form, 223).Cells(4).Value)
            ' The header texts of the two chart grids carry the column totals, so the RTTY header
            ' agrees with the 2 confirmed shown on the chart tab.
            Assert.Equal("5", Form.dataChartWorked.Columns(4).HeaderText)
            Assert.Equal("2", Form.dataChartConfirmed.Columns(4).HeaderText)
            Assert.Equal("9", Form.dataChartWorked.Columns(1).HeaderText)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AnAdifDigitalMaskCountsFt8InAnXmlLogLoadedAtStart()
        ' The second callback runs before the log loads. It writes a two-row XML log that has BAND
        ' instead of a frequency, and it clears ADIF_Modes, so any mode list used to class FT8 is
        ' loaded by this start itself.
        Dim Form As frmAwardStatistics = StartProgram(Nothing, Sub()
                                                                   LogTable("QSOs", "BAND,MODE,DXCC,STATE,LOTW_QSL_RCVD", "20M,FT8,291,TX,N", "15M,FT8,339,,Y").WriteXml(MyDataPath & "log.xml")
                                                                   SetupData.LogFileType = XML
                                                                   SetupData.LogFileName = MyDataPath & "log.xml"
                                                                   SetupData.LogTable = "QSOs"
                                                                   ADIF_Modes = Nothing
                                                               End Sub)

        Try
            ' With Digital selected, the TX row (LOTW not received) gives a worked state, and the
            ' 339 row (LOTW received) gives a confirmed RTTY cell.
            Form.btnDigital.PerformClick()
            Form.tabAwards.SelectedIndex = 1
            Assert.Equal(Worked, Form.lblTX.BackColor.ToArgb)
            Form.tabAwards.SelectedIndex = 3
            Assert.Equal("Confirmed", RowOf(Form, 339).Cells(4).Value)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub BandButtonSelectsItsBand()
        Dim Form As frmAwardStatistics = StartProgram()

        Try
            ' A selected button turns SkyBlue and the one it replaces goes back to WhiteSmoke. On
            ' 20m alone, the sample has 3 states worked and 2 confirmed.
            Form.btn20m.PerformClick()
            Assert.Equal(enumBand.BAND_20m, CType(GetProp(Form, "SelectedBand"), enumBand))
            Assert.Equal(Color.SkyBlue.ToArgb, Form.btn20m.BackColor.ToArgb)
            Assert.Equal(Color.WhiteSmoke, Form.btnAnyBand.BackColor)
            Assert.Equal("Worked = 3", Form.lblWorked.Text)
            Assert.Equal("Confirmed = 2", Form.lblConfirmed.Text)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ModeButtonSelectsItsMode()
        Dim Form As frmAwardStatistics = StartProgram()

        Try
            Form.btnPhone.PerformClick()
            Assert.Equal(enumMode.MODE_Phone, CType(GetProp(Form, "SelectedMode"), enumMode))
            Assert.Equal(Color.SkyBlue.ToArgb, Form.btnPhone.BackColor.ToArgb)
            ' Phone alone gives 5 states worked and 4 confirmed.
            Assert.Equal("Worked = 5", Form.lblWorked.Text)
            Assert.Equal("Confirmed = 4", Form.lblConfirmed.Text)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub MethodButtonTurnsItsConfirmationMethodOnAndOff()
        Dim Form As frmAwardStatistics = StartProgram()

        Try
            ' Method buttons toggle. Turning eQSL on makes Texas, worked only on eQSL, count as
            ' confirmed.
            Form.btneQSL.PerformClick()
            Assert.True(CBool(GetProp(Form, "SelectedMethod", enumMethod.eQSL)))
            Assert.Equal(Color.SkyBlue.ToArgb, Form.btneQSL.BackColor.ToArgb)
            Assert.Equal(Confirmed, Form.lblTX.BackColor.ToArgb)
            ' Any reads False with Card, LOTW and eQSL on, and True once Direct, Bureau and
            ' Electronic are added as well.
            Assert.False(CBool(GetProp(Form, "SelectedMethod", enumMethod.Any)))
            Form.btnDirect.PerformClick()
            Form.btnBureau.PerformClick()
            Form.btnElectronic.PerformClick()
            Assert.True(CBool(GetProp(Form, "SelectedMethod", enumMethod.Any)))
            ' A second click turns eQSL off again, which takes Texas back to worked and the button
            ' back to WhiteSmoke.
            Form.btneQSL.PerformClick()
            Assert.Equal(Worked, Form.lblTX.BackColor.ToArgb)
            Assert.Equal(Color.WhiteSmoke, Form.btneQSL.BackColor)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ReleasingTheMouseOnTheMapSavesItAsAJpeg()
        Dim Form As frmAwardStatistics = StartProgram()
        Dim Pictures As String = My.Computer.FileSystem.SpecialDirectories.MyPictures & "/"
        Dim Captions As List(Of String)

        Try
            ' File.Delete throws for a missing folder but not for a missing file, so the Pictures
            ' folder is made first. The old WAS.jpg is removed so that the check below sees a
            ' newly written file.
            Directory.CreateDirectory(Pictures)
            File.Delete(Pictures & "WAS.jpg")
            ' A left-button release at (300, 200) on the map asks once whether to save. "Yes"
            ' answers that box, and the save dialog's Save button is then pressed through
            ' PressButton.
            Captions = WithDialogs(Of Form)(Sub() Run(Form.picMap, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 300, 200, 0)),
                                            Sub(SaveDialog) PressButton(SaveDialog, "Save"), "Yes")
            Assert.Equal({"SAVE MAP TO FILE?"}, Captions.ToArray())
            ' JPEG files start with the bytes FF D8, so these two bytes show that the map was
            ' written as a JPEG.
            Assert.Equal(New Byte() {&HFF, &HD8}, File.ReadAllBytes(Pictures & "WAS.jpg").Take(2).ToArray())
        Finally
            Form.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Searches the control tree depth first and clicks the first button whose text equals Caption
    ''' once the &amp; access-key marks are removed.
    ''' </summary>
    Private Shared Sub PressButton(Parent As Control, Caption As String)
        For Each c As Control In Parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = Caption Then
                CType(c, Button).PerformClick()
                Exit Sub
            End If
            PressButton(c, Caption)
        Next
    End Sub

    <Fact>
    Public Sub HelpShowsTheManual()
        Dim Form As frmAwardStatistics = StartProgram()
        Dim Manual As String = ""

        Try
            WithDialogs(Of frmHelp)(Sub() Form.mnuHelp.PerformClick(),
                                    Sub(Help)
                                        Manual = Help.rtbHelp.Text
                                        Help.btnExitHelp.PerformClick()
                                    End Sub)
            ' The manual loaded into the help window must include its section on mode masks.
            Assert.Contains("Mode Masks", Manual)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramDetails()
        Dim Form As frmAwardStatistics = StartProgram()
        Dim Details As String = ""

        Try
            WithDialogs(Of frmAbout)(Sub() Form.mnuAbout.PerformClick(),
                                     Sub(About)
                                         ' The three texts are joined with "|" so that one
                                         ' assertion checks them all. The main form must stay
                                         ' visible after About closes.
                                         Details = About.lblTitle.Text & "|" & About.lblVersion.Text & "|" & About.lblCompany.Text
                                         About.btnOK.PerformClick()
                                     End Sub)
            Assert.Equal("Award Statistics|Version 1.0.0|Bluefield Labs", Details)
            Assert.True(Form.Visible)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub HelpDonateShowsTheDonationScreenWithoutTheDontShowAgainBox()
        Dim Form As frmAwardStatistics = StartProgram()
        Dim CheckBoxShown As Boolean = True

        Try
            WithDialogs(Of frmDonate)(Sub() Form.mnuDonate.PerformClick(),
                                      Sub(Donate)
                                          ' When opened from the menu, the donation screen hides
                                          ' its "Don't show again" box, unlike at start.
                                          CheckBoxShown = Donate.chkDonate.Visible
                                          Donate.btnClose.PerformClick()
                                      End Sub)
            Assert.False(CheckBoxShown)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ClosingAsksAboutChangedMasksAndKeepsTheSetupAndTheWindowPosition()
        Dim Form As frmAwardStatistics = StartProgram()
        Dim Position As String = ""
        Dim Captions As List(Of String)

        Form.Location = New Point(40, 30)
        ' A changed mask makes closing ask about saving. Answering No puts the saved "CW" back
        ' into SetupData.
        SetupData.Masks.CWmask = "XX"
        Captions = AnsweringBoxes("No", Sub() Form.Close())

        Assert.Equal({"SAVE MASK CHANGES?"}, Captions.ToArray())
        Assert.Equal("CW", SetupData.Masks.CWmask)
        SetupData.Masks.CWmask = ""
        ' Clearing the mask and then loading the masks only shows that the file still holds "CW",
        ' so the No answer did not write "XX".
        LoadSetupData(True)
        Assert.Equal("CW", SetupData.Masks.CWmask)
        ' The window position is kept as text in the registry, in the Point form that
        ' LocationFromString reads. It must match where the form stood when it closed.
        GetRegistryKeyValue("HKEY_CURRENT_USER\Software\GaldaRo\" & MyName, "WindowPosition", Position)
        Assert.Equal(New Point(40, 30), LocationFromString(Position))
    End Sub

End Class

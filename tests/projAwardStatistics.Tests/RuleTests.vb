Imports System.IO

''' <summary>
''' The rules the jobs rest on: bands, modes, states and confirmations of a contact, the ADIF
''' reader, the setup file, the WAS and DXCC tallies, the chart colours, and the error paths that
''' return to the caller.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' A main form (not shown) with Card selected, and the sample setup with these log columns.
    ''' </summary>
    Private Shared Function FormWithLog(ParamArray Rows() As String) As frmAwardStatistics
        ' Creates the form without showing it, then writes into the private propSelectedMethod
        ' array. GetValue hands back the array itself, so setting Card there changes the form's
        ' own selection.
        Dim Form As frmAwardStatistics = NewMainForm()
        Dim Selected() As Boolean = CType(Form.GetType().GetField("propSelectedMethod", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Form), Boolean())

        ' UseSampleLog runs before ProcessLog so the sample setup is in place when the rows are
        ' read. LogTable is then set to match the name of the table built below.
        UseSampleLog()
        Selected(enumMethod.Card) = True
        SetupData.LogTable = "Log"
        ' Each row string gives BAND, MODE, DXCC, STATE and QSL_RCVD in that order. With Card
        ' selected, QSL_RCVD = Y confirms a contact and N leaves it worked.
        Assert.True(CBool(Run(Form, "ProcessLog", LogTable("Log", "BAND,MODE,DXCC,STATE,QSL_RCVD", Rows), "")))
        Return Form
    End Function

    <Theory>
    <InlineData("160M", Band, enumBand.BAND_160m)>
    <InlineData("60m", Band, enumBand.BAND_None)>
    <InlineData("6m", Band, enumBand.BAND_6m)>
    <InlineData("2M", Band, enumBand.BAND_2m)>
    <InlineData("75M", Band, enumBand.BAND_80m)>
    <InlineData("14025.5", kHz, enumBand.BAND_20m)>
    <InlineData("148", MHz, enumBand.BAND_2m)>
    <InlineData("5.0", "mhz", enumBand.BAND_None)>
    <InlineData("14.2", "Hz", enumBand.BAND_None)>
    Public Sub ToBandReadsBandLabelsAndFrequencies(Freq As String, FreqType As String, Expected As Object)
        ' Band labels are read in any case, 75M counts as 80m, and 60m maps to no band.
        ' Frequencies are read in the given unit, so 14025.5 kHz is 20m and 148 MHz is 2m. Both
        ' "5.0" with "mhz" and 14.2 with "Hz" give BAND_None.
        Assert.Equal(CType(Expected, enumBand), ToBand(Freq, FreqType))
    End Sub

    <Fact>
    Public Sub ModeMasksArePatternsInAnyCaseAndTheFirstMatchingModeWins()
        ' Masks are |-separated patterns with * wildcards, matched in any case: "usb" fits *SB and
        ' "BPSK31" fits *PSK*. CW is in both the CW mask and the Phone mask yet comes out CW, so
        ' the CW mask is tried first. "FSK441" matches neither FSK nor any wildcard, so it has no
        ' mode.
        SetupData.Masks = New strucMasks With {.CWmask = "CW", .PhoneMask = "*SB|CW", .RTTYmask = "RTTY|FSK", .DigitalMask = "*PSK*"}

        Assert.Equal(enumMode.MODE_Phone, ToMode("usb"))
        Assert.Equal(enumMode.MODE_CW, ToMode("CW"))
        Assert.Equal(enumMode.MODE_Digital, ToMode("BPSK31"))
        Assert.Equal(enumMode.MODE_None, ToMode("FSK441"))
    End Sub

    <Fact>
    Public Sub AnAdifMaskLetsTheAdifModeListDecideWithNarrowPatternsFirst()
        ' "{ADIF}" in a mask hands the decision to the ADIF mode list that InitADIF reads from the
        ' new data folder. FSK441 resolves to Digital and translates to DIG, although it begins
        ' like the RTTY mode AFSK's neighbour FSK. An unlisted mode such as XYZ stays none.
        NewDataFolder()
        InitADIF()
        SetupData.Masks = New strucMasks With {.CWmask = "{ADIF}", .PhoneMask = "{ADIF}", .RTTYmask = "{ADIF}", .DigitalMask = "{ADIF}"}

        Assert.Equal(enumMode.MODE_Phone, ToMode("USB"))
        Assert.Equal(enumMode.MODE_Digital, ToMode("FT8"))
        Assert.Equal(enumMode.MODE_RTTY, ToMode("AFSK"))
        Assert.Equal(enumMode.MODE_Digital, ToMode("FSK441"))
        Assert.Equal("DIG", ADIF_TranslateMode("FSK441"))
        Assert.Equal(enumMode.MODE_None, ToMode("XYZ"))
    End Sub

    <Fact>
    Public Sub ToStateTakesTheAbbreviationOrTheNameInAnyCase()
        NewDataFolder()
        LoadMapData()

        ' The abbreviation or the full name, in any case, gives the same state number. "Dist of
        ' Columbia" gives 48, and an unknown abbreviation gives NO_STATE.
        Assert.Equal(GetStateNr("NY"), ToState("ny"))
        Assert.Equal(GetStateNr("NY"), ToState("new york"))
        Assert.Equal(CByte(48), ToState("Dist of Columbia"))
        Assert.Equal(NO_STATE, ToState("XX"))
    End Sub

    <Theory>
    <InlineData("Y", "B", "F1", "F2", "Y", "B", "and", enumStatus.STATUS_Confirmed)>
    <InlineData("Y", "D", "F1", "F2", "Y", "B", "AND", enumStatus.STATUS_Worked)>
    <InlineData("N", "B", "F1", "F2", "Y", "B", "OR", enumStatus.STATUS_Confirmed)>
    <InlineData("Y", "B", "F1", "F2", "Y", "B", "XOR", enumStatus.STATUS_Worked)>
    <InlineData("N", "V", "", "F2", "Y", "Y|V", "AND", enumStatus.STATUS_Confirmed)>
    <InlineData("Y", "Y", "F1", "", "", "Y", "OR", enumStatus.STATUS_Worked)>
    <InlineData("2024-01-05", "", "F1", "", "(DATE}", "", "", enumStatus.STATUS_Confirmed)>
    <InlineData("N", "", "F1", "", "(date}", "", "", enumStatus.STATUS_Worked)>
    Public Sub GetStatusCombinesTheTwoHalvesOfARule(Value1 As String, Value2 As String, Field1 As String, Field2 As String, Mask1 As String, Mask2 As String, AndOr As String, Expected As Object)
        ' Status starts as Needed and is overwritten. The data rows show the rules: the and/or
        ' word is read in any case, AND needs both halves and OR needs either one, an empty field
        ' name leaves its half out, a half with an empty mask does not match, and "(DATE}" in any
        ' case is met by a date but not by "N". XOR gives Worked even with both halves matching.
        Dim Status As enumStatus = enumStatus.STATUS_Needed

        Assert.True(GetStatus(Value1, Value2, Field1, Field2, Mask1, Mask2, AndOr, Status))
        Assert.Equal(CType(Expected, enumStatus), Status)
    End Sub

    <Theory>
    <InlineData("<BAND:3>20M <MODE:2>CW", "BAND", "20M")>
    <InlineData("<CALL:4:S>W1AW", "CALL", "W1AW")>
    <InlineData("<FREQ:6:N>14.074", "FREQ", 14.074)>
    <InlineData("<QSL_RCVD:1:B>Y", "QSL_RCVD", True)>
    <InlineData("<MY_LAT:11:L>S040 30.000", "MY_LAT", -40.5F)>
    Public Sub ParseFieldReadsTypedAndKnownFields(Field As String, Name As String, Value As Object)
        ' A field is written as <NAME:length> or <NAME:length:type>, followed by its value. The
        ' type letter decides how the value is read: S as text, N as a number, B turns Y into
        ' True, and L is a location. So "S040 30.000" is 40 degrees 30 minutes south, 40 + 30/60 =
        ' 40.5, made negative for south. Untyped BAND is read as text.
        Dim FieldName As String = ""
        Dim FieldValue As Object = Nothing

        Assert.True(ParseField(Field, FieldName, FieldValue))
        Assert.Equal(Name, FieldName)
        Assert.Equal(Value, FieldValue)
    End Sub

    <Fact>
    Public Sub ParseFieldReadsDatesAndTimesAndRejectsUnknownUntypedFields()
        Dim FieldName As String = ""
        Dim FieldValue As Object = Nothing

        ' D reads an eight-digit yyyymmdd date and T a four-digit hhmm time. An untyped CALL and a
        ' tag without a length are both refused, and a refusal clears FieldName, which still held
        ' TIME_ON before.
        Assert.True(ParseField("<QSO_DATE:8:D>20240105", FieldName, FieldValue))
        Assert.Equal(#1/5/2024#, FieldValue)
        Assert.True(ParseField("<TIME_ON:4:T>1230", FieldName, FieldValue))
        Assert.Equal(TimeSerial(12, 30, 0), FieldValue)
        Assert.False(ParseField("<CALL:4>W1AW", FieldName, FieldValue))
        Assert.False(ParseField("<BAND>20M", FieldName, FieldValue))
        Assert.Equal("", FieldName)
    End Sub

    <Fact>
    Public Sub AdifHeaderFieldsBeforeEohAreNotContactsAndAHeaderAloneIsAnEmptyLog()
        UseSampleLog()
        ' Everything before <EOH> is header, so its <BAND:3>40M is not a contact and the only
        ' contact is the 20m one after it.
        File.WriteAllText(MyDataPath & "log.adi", "Exported log <BAND:3>40M" & vbLf & "<EOH>" & vbLf & "<BAND:3>20M <MODE:2>CW <EOR>" & vbLf)
        SetupData.LogFileName = MyDataPath & "log.adi"

        Assert.True(CBool(Run(NewMainForm(), "LoadADIlog", "")))
        Assert.Single(LogData)
        Assert.Equal(enumBand.BAND_20m, LogData(0).Band)

        ' A header with no contact after it loads as an empty log: no message box appears, True is
        ' returned and LogData is empty.
        File.WriteAllText(MyDataPath & "log.adi", "Exported log" & vbLf & "<EOH>" & vbLf)
        Dim Loaded As Boolean = False
        Assert.Empty(AnsweringBoxes("OK", Sub() Loaded = CBool(Run(NewMainForm(), "LoadADIlog", ""))))
        Assert.True(Loaded)
        Assert.Empty(LogData)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotAdifIsReportedAndNotLoaded()
        UseSampleLog()
        File.WriteAllText(MyDataPath & "log.adi", "just some text")
        SetupData.LogFileName = MyDataPath & "log.adi"
        Dim Loaded As Boolean = True

        ' Text with no ADIF tags brings up one box captioned ERROR, and LoadADIlog returns False.
        Assert.Equal({"ERROR"}, AnsweringBoxes("OK", Sub() Loaded = CBool(Run(NewMainForm(), "LoadADIlog", ""))).ToArray())
        Assert.False(Loaded)
    End Sub

    <Fact>
    Public Sub LoadSetupDataDefaultsOnlyEmptyColoursAndMasksOnlyReadsJustTheMasks()
        NewDataFolder()
        SetupData.NeededColor = "0"
        SetupData.WorkedColor = ""
        SetupData.LogFileName = "from the file"
        SetupData.Masks.CWmask = "CW|PCW"
        SaveSetupData()
        SetupData = Nothing

        Assert.True(LoadSetupData(False))
        ' A colour of "0" is kept as stored; only the empty worked colour is replaced, with
        ' Yellow's ARGB number.
        Assert.Equal("0", SetupData.NeededColor)
        Assert.Equal(CStr(Color.Yellow.ToArgb), SetupData.WorkedColor)

        SetupData.LogFileName = "kept"
        SetupData.Masks.CWmask = "changed"
        ' Loading with True reads the masks alone, so the changed file name stays while the
        ' changed mask is reset from the file.
        Assert.True(LoadSetupData(True))
        Assert.Equal("kept", SetupData.LogFileName)
        Assert.Equal("CW|PCW", SetupData.Masks.CWmask)
    End Sub

    <Fact>
    Public Sub ANewSetupFileHoldsTheDefaultMasks()
        NewDataFolder()
        ' A new setup file gets "CW" as the CW mask and SSB|LSB|USB|AM|FM as the Phone mask.
        CreateSetupFile()

        Assert.True(LoadSetupData(False))
        Assert.Equal("CW", SetupData.Masks.CWmask)
        Assert.Equal("SSB|LSB|USB|AM|FM", SetupData.Masks.PhoneMask)
    End Sub

    <Fact>
    Public Sub WasCountsDcAsMarylandOnlyUsEntitiesAndKeepsTheHighestStatus()
        ' DC under entity 291 counts as Maryland, both overall (band and mode 0) and on 20m CW,
        ' while DC itself stays needed. NY under entity 1 is not counted at all, but AK under 6
        ' and HI under 110 are. Of HI's two 40m contacts, the confirmed one wins.
        Dim Form As frmAwardStatistics = FormWithLog("20M,CW,291,DC,Y", "20M,CW,1,NY,Y", "40M,CW,6,AK,N", "40M,CW,110,HI,Y", "40M,CW,110,HI,N")

        Run(Form, "CalculateWAS")
        Assert.Equal(enumStatus.STATUS_Confirmed, WASstatus(GetStateNr("MD"), 0, 0))
        Assert.Equal(enumStatus.STATUS_Confirmed, WASstatus(GetStateNr("MD"), enumBand.BAND_20m, enumMode.MODE_CW))
        Assert.Equal(enumStatus.STATUS_Needed, WASstatus(GetStateNr("DC"), 0, 0))
        Assert.Equal(enumStatus.STATUS_Needed, WASstatus(GetStateNr("NY"), 0, 0))
        Assert.Equal(enumStatus.STATUS_Worked, WASstatus(GetStateNr("AK"), 0, 0))
        Assert.Equal(enumStatus.STATUS_Confirmed, WASstatus(GetStateNr("HI"), enumBand.BAND_40m, 0))
    End Sub

    <Fact>
    Public Sub DxccCountsDigitalAsRttyAndLeavesDeletedEntitiesOutUnlessAsked()
        ' 229 is a deleted entity, as the data file test shows. Both 230 rows are on 20m: the CW
        ' one is unconfirmed and the PSK31 one is confirmed.
        Dim Form As frmAwardStatistics = FormWithLog("20M,CW,229,,Y", "20M,CW,230,,N", "20M,PSK31,230,,Y")

        ' The last index picks the count, 1 for worked and 2 for confirmed. Leaving deleted
        ' entities out gives 1 and 1, both from entity 230, and its PSK31 confirmation lands under
        ' 20m RTTY rather than CW.
        Run(Form, "GetDXCCcounts", False, True)
        Assert.Equal(1UI, DXCCcounts(0, 0, 0, 1))
        Assert.Equal(1UI, DXCCcounts(0, 0, 0, 2))
        Assert.Equal(1UI, DXCCcounts(0, enumBand.BAND_20m, enumMode.MODE_RTTY, 2))
        Assert.Equal(0UI, DXCCcounts(0, enumBand.BAND_20m, enumMode.MODE_CW, 2))
        Run(Form, "GetDXCCcounts", True, True)
        ' Taking deleted entities in adds 229. That makes 2 worked in all and on 20m CW, and its
        ' card makes 1 confirmed on 20m CW.
        Assert.Equal(2UI, DXCCcounts(0, 0, 0, 1))
        Assert.Equal(2UI, DXCCcounts(0, enumBand.BAND_20m, enumMode.MODE_CW, 1))
        Assert.Equal(1UI, DXCCcounts(0, enumBand.BAND_20m, enumMode.MODE_CW, 2))
    End Sub

    <Theory>
    <InlineData(0UI, 5UI, 255, 192, 192, "0", "0")>
    <InlineData(140UI, 99UI, 255, 255, 128, "140", "99")>
    <InlineData(140UI, 100UI, 192, 255, 192, "140", "100")>
    Public Sub ChartCellsTurnConfirmedAtOneHundredEntities(WorkedCount As UInteger, ConfirmedCount As UInteger, R As Integer, G As Integer, B As Integer, WorkedText As String, ConfirmedText As String)
        Dim Form As frmAwardStatistics = NewMainForm()

        ' ReDim replaces the shared counts with a zeroed array, so only the two counts set below
        ' are non-zero.
        ReDim DXCCcounts(0, 11, 3, 2)
        DXCCcounts(0, enumBand.BAND_40m, enumMode.MODE_CW, 1) = WorkedCount
        DXCCcounts(0, enumBand.BAND_40m, enumMode.MODE_CW, 2) = ConfirmedCount
        Run(Form, "PlotChartCell", enumMode.MODE_CW, enumBand.BAND_40m, enumStatus.STATUS_Needed)

        ' 100 confirmed entities turn the cell to (192, 255, 192). With contacts but fewer
        ' confirmed it is (255, 255, 128). With none worked it is (255, 192, 192) and both labels
        ' read 0, even though 5 confirmed were stored.
        Assert.Equal(Color.FromArgb(R, G, B), Form.pnlCW40m.BackColor)
        Assert.Equal(WorkedText, Form.lblCW40mWorked.Text)
        Assert.Equal(ConfirmedText, Form.lblCW40mConfirmed.Text)
    End Sub

    <Fact>
    Public Sub ThirtyMetrePhoneIsAlwaysNotApplicable()
        Dim Form As frmAwardStatistics = NewMainForm()

        ReDim DXCCcounts(0, 11, 3, 2)
        DXCCcounts(0, enumBand.BAND_30m, enumMode.MODE_Phone, 1) = 3
        ' Phone on 30m is painted Gray with no count text, whatever DXCCcounts holds for that
        ' cell.
        Run(Form, "PlotChartCell", enumMode.MODE_Phone, enumBand.BAND_30m, enumStatus.STATUS_Needed)

        Assert.Equal(Color.Gray, Form.pnlPhone30m.BackColor)
        Assert.Equal("", Form.lblPhone30mWorked.Text)
    End Sub

    <Theory>
    <InlineData(0UI, 0UI, 255, 192, 192)>
    <InlineData(1500UI, 999UI, 255, 255, 128)>
    <InlineData(1500UI, 1000UI, 192, 255, 192)>
    Public Sub TheChallengeCellTurnsConfirmedAtOneThousand(WorkedCount As UInteger, ConfirmedCount As UInteger, R As Integer, G As Integer, B As Integer)
        Dim Form As frmAwardStatistics = NewMainForm()

        ChallengeWorked = WorkedCount
        ChallengeConfirmed = ConfirmedCount
        ' The challenge cell uses the same colours, with the threshold at 1,000 confirmed. Counts
        ' are formatted with "#,##0", so 1500 shows as 1,500 where the current culture groups
        ' digits with commas.
        Run(Form, "PlotChallengeCell")

        Assert.Equal(Color.FromArgb(R, G, B), Form.pnlChallenge.BackColor)
        Assert.Equal(Format(WorkedCount, "#,##0") & " Worked -- " & Format(ConfirmedCount, "#,##0") & " Confirmed", Form.lblChallenge.Text)
    End Sub

    <Fact>
    Public Sub LocationFromStringReadsTheStoredWindowPosition()
        ' The stored text is Point's own "{X=..,Y=..}" form. Text in any other shape, such as
        ' "0,0" or one missing Y, gives Point.Empty.
        Assert.Equal(New Point(10, -20), LocationFromString("{X=10,Y=-20}"))
        Assert.Equal(Point.Empty, LocationFromString("0,0"))
        Assert.Equal(Point.Empty, LocationFromString("{X=5}"))
    End Sub

    <Fact>
    Public Sub DurationsInWordUnitsAddUpFromTheBaseDay()
        ' Durations are added to OADate 0, written with letters or words, singular or plural, in
        ' any case. For years and months, the expected value adds the months before the years.
        Dim Base As Date = Date.FromOADate(0)

        Assert.Equal(Base.AddHours(2).AddMinutes(30), GetTimeFromString("2H30M"))
        Assert.Equal(Base.AddDays(2), GetTimeFromString("2 days"))
        Assert.Equal(Base.AddMonths(3).AddYears(1), GetTimeFromString("1 Year 3 months"))
        Assert.Equal(Base.AddHours(1).AddSeconds(5), GetTimeFromString("1 hour 5 seconds"))
    End Sub

    <Fact>
    Public Sub IsLowerCaseAndIsUpperCaseTellTheCaseOfALetter()
        Assert.True(IsLowerCase("q"))
        Assert.False(IsLowerCase("Q"))
        Assert.True(IsUpperCase("Q"))
        Assert.False(IsUpperCase("q"))
    End Sub

    <Fact>
    Public Sub EachWebSiteCheckReleasesItsConnection()
        ' Port 0 lets the system pick a free port. The listener is stopped at once, only to free
        ' that number for HttpListener.
        Dim Port As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Port.Start()
        Dim Url As String = "http://127.0.0.1:" & CType(Port.LocalEndpoint, Net.IPEndPoint).Port & "/"
        Port.Stop()
        Dim Server As New Net.HttpListener()
        Server.Prefixes.Add(Url)
        Server.Start()
        ' The background thread answers every request with two bytes and closes the response.
        ' Server.Close makes GetContext throw, which ends the loop through the empty Catch, and
        ' IsBackground keeps the thread from holding the process open.
        Dim Serving As New Threading.Thread(Sub()
                                                 Try
                                                     Do
                                                         Dim Context As Net.HttpListenerContext = Server.GetContext()
                                                         Context.Response.OutputStream.Write({79, 75}, 0, 2)
                                                         Context.Response.Close()
                                                     Loop
                                                 Catch ex As Exception
                                                 End Try
                                             End Sub) With {.IsBackground = True}
        Serving.Start()

        Try
            ' Two connections a host is the default limit, so a third check waits for one that a
            ' check before it has left open.
            For i As Integer = 1 To 3
                ' Each of the three checks must report the site as available.
                Assert.True(WebSiteIsAvailable(Url))
            Next
        Finally
            Server.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheDataFilesLoad()
        NewDataFolder()
        LoadDXCCentities()
        LoadMapData()

        ' The entity file holds 402 records. The name of 291 and the deleted flags of 6 and 229
        ' are found by record number through GetDXCCrecordNr. The map data uses exactly the state
        ' numbers 1 to 49, and its bounds keep longitudes as positive degrees west.
        Assert.Equal(402, CInt(NrEntities))
        Assert.Equal("UNITED STATES OF AMERICA", DXCCentities(GetDXCCrecordNr(291)).EntityName)
        Assert.False(DXCCentities(GetDXCCrecordNr(6)).IsDeleted)
        Assert.True(DXCCentities(GetDXCCrecordNr(229)).IsDeleted)
        Assert.Equal(Enumerable.Range(1, 49), MapData.Select(Function(m) CInt(m.StateNr)).Distinct().OrderBy(Function(n) n))
        Assert.InRange(MapArea.MinLat, 24.0F, 25.5F)
        Assert.InRange(MapArea.MaxLat, 49.0F, 49.5F)
        Assert.InRange(MapArea.MinLng, 66.5F, 67.5F)
        Assert.InRange(MapArea.MaxLng, 124.0F, 125.0F)
    End Sub

    <Fact>
    Public Sub AnUnknownLogTypeIsReportedToTheCaller()
        UseSampleLog()
        Dim ErrMsg As String = ""
        Dim Args() As Object = {ErrMsg}

        SetupData.LogFileType = "TXT"
        ' LoadLogData's ByRef message is read back from Args(0), the array handed to Run, not from
        ' the local ErrMsg.
        Assert.False(CBool(Run(NewMainForm(), "LoadLogData", Args)))
        Assert.Equal("Invalid log data file type!", Args(0))
    End Sub

    <Fact>
    Public Sub AnXmlLogWithoutTheNamedTableIsReportedAndNotLoaded()
        UseSampleLog()
        Dim Before() As strucLogData = LogData
        Dim Loaded As Boolean = True

        LogTable("Contacts", "BAND", "20M").WriteXml(MyDataPath & "log.xml")
        SetupData.LogFileType = XML
        SetupData.LogFileName = MyDataPath & "log.xml"
        SetupData.LogTable = "QSOs"

        ' A log file without the table named in the setup brings up one ERROR box and returns
        ' False. LogData is left as the very same array as before.
        Assert.Equal({"ERROR"}, AnsweringBoxes("OK", Sub() Loaded = CBool(Run(NewMainForm(), "LoadLogData", ""))).ToArray())
        Assert.False(Loaded)
        Assert.Same(Before, LogData)
    End Sub

    <Fact>
    Public Sub ATableFixedInTheRetryDialogOfSetupIsSavedAndTheNextStartLoadsTheLog()
        Dim Form As frmAwardStatistics = StartProgram()
        Dim Log As String = MyDataPath & "log.xml"
        ' The handler runs each time frmSetup opens and takes the next table name. Logs comes
        ' first, which the file lacks, bringing up the ERROR and LOG DATA ERROR! boxes answered
        ' from "Yes|OK". QSOs comes next, and it loads.
        Dim Tables As New Queue(Of String)({"Logs", "QSOs"})

        LogTable("QSOs", "BAND,MODE,DXCC,STATE", "20M,CW,291,NY").WriteXml(Log)
        Try
            Assert.Equal({"ERROR", "LOG DATA ERROR!"},
                         WithDialogs(Of frmSetup)(Sub() Form.mnuSetup.PerformClick(),
                                                  Sub(Dialog)
                                                      Dialog.cboLogFileType.SelectedIndex = Dialog.cboLogFileType.FindStringExact(XML)
                                                      Dialog.txtLogFileName.Text = Log
                                                      Dialog.txtLogTable.Text = Tables.Dequeue()
                                                      Dialog.btnOK.PerformClick()
                                                  End Sub, "Yes|OK").ToArray())
            Assert.Equal("QSOs", SetupData.LogTable)
        Finally
            Form.Dispose()
        End Try
        ' Clearing SetupData makes the new main form read the setup file, so the QSOs table and
        ' the one-contact log come from what Setup saved. The start brings up no message box.
        SetupData = Nothing
        Assert.Empty(AnsweringBoxes("OK", Sub()
                                              Form = New frmAwardStatistics()
                                              Form.Show()
                                          End Sub))
        Try
            Assert.Equal("QSOs", SetupData.LogTable)
            Assert.Equal(1, LogData.Length)
        Finally
            Form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub XmlFilesThatCannotBeReadReturnTheirErrorAndTheSetupFolderIsMadeOnSave()
        Dim Folder As String = NewDataFolder()
        Dim ErrMsg As String = ""

        ' A missing file, or a setup file of plain text, makes the XML loaders return False with a
        ' non-empty message. SaveXMLdata creates the missing "new" folder.
        Assert.False(LoadXMLdata(Folder & "missing.xml", New DataSet, Nothing, ErrMsg))
        Assert.NotEqual("", ErrMsg)
        File.WriteAllText(SetupFileName, "not xml")
        ErrMsg = ""
        Assert.False(LoadSetupData(False, ErrMsg))
        Assert.NotEqual("", ErrMsg)
        Assert.True(SaveXMLdata(Folder & "new/setup.xml", LogTable("SetupData", "ParameterName"), ErrMsg))
        Assert.True(File.Exists(Folder & "new/setup.xml"))
    End Sub

    <Fact>
    Public Sub AMissingManualIsReportedAndHelpCloses()
        Dim Folder As String = NewDataFolder()

        ' Pointing MyPath at an empty folder leaves the manual missing. Once the HELP FILE ERROR!
        ' box is answered the dialog closes, so ShowDialog returns. Call is needed because a
        ' Visual Basic statement cannot begin with New.
        MyPath = Folder
        Assert.Equal({"HELP FILE ERROR!"}, AnsweringBoxes("OK", Sub() Call New frmHelp().ShowDialog()).ToArray())
    End Sub

    <Fact>
    Public Sub CancellingSetupLeavesTheSetupAsItWas()
        UseSampleLog()
        Dim Dialog As New frmSetup()

        Dialog.Show()
        ' Cancel drops the typed "XX", so the sample setup's CW mask is unchanged.
        Dialog.txtCWmask.Text = "XX"
        Dialog.btnCancel.PerformClick()

        Assert.Equal(DialogResult.Cancel, Dialog.DialogResult)
        Assert.Equal("CW", SetupData.Masks.CWmask)
    End Sub

    <Fact>
    Public Sub ASetupColourIsChosenThroughTheColourPicker()
        UseSampleLog()
        Dim Dialog As New frmSetup()
        Dim Preset As Color

        Dialog.Show()
        ' The click handler is called with the worked-colour label as sender. The picker opens on
        ' the current worked colour, Yellow, and OK saves the colour picked there as Red's ARGB
        ' number in WorkedColor.
        WithDialogs(Of dlgColorPicker)(Sub() Run(Dialog, "lblColor_Click", Dialog.lblWorkedColor, EventArgs.Empty),
                                       Sub(Picker)
                                           Preset = Picker.SelectedColor
                                           Picker.SelectedColor = Color.Red
                                           Picker.btnOK.PerformClick()
                                       End Sub)
        Dialog.btnOK.PerformClick()

        Assert.Equal(Color.Yellow.ToArgb, Preset.ToArgb)
        Assert.Equal(CStr(Color.Red.ToArgb), SetupData.WorkedColor)
    End Sub

    <Fact>
    Public Sub TheSplashShowsItsTextsWhereAskedAndItsOptionsKeepItOnTopAndInTheTaskbar()
        Dim Splash As New frmSplash()
        Dim Area As Rectangle = Screen.PrimaryScreen.WorkingArea

        ' Column Position Mod 3 and row Position \ 3 scale the free space by 0, 1/2 or 1. For
        ' example, a 400 × 300 splash in a 1920 × 1040 area at (0, 0) centres at (760, 370), and
        ' at bottom right it sits at (1520, 740), which is Right − Width and Bottom − Height. The
        ' same form is shown twice with different options.
        Splash.Display("Award Statistics", "Version 1.0.0", "Bluefield Labs", "Copyright 2026", enumPosition.POSITION_CENTER, False, False)
        Assert.Equal("Version 1.0.0", Splash.lblVersion.Text)
        Assert.Equal(New Point(Area.Left + (Area.Width - Splash.Width) \ 2, Area.Top + (Area.Height - Splash.Height) \ 2), Splash.Location)
        Assert.False(Splash.TopMost)
        Assert.False(Splash.ShowInTaskbar)
        Splash.Display("Award Statistics", "Version 1.0.0", "Bluefield Labs", "Copyright 2026", enumPosition.POSITION_BOTTOM_RIGHT, True, True)
        Assert.Equal(New Point(Area.Right - Splash.Width, Area.Bottom - Splash.Height), Splash.Location)
        Assert.True(Splash.TopMost)
        Assert.True(Splash.ShowInTaskbar)
        Splash.Dispose()
    End Sub

End Class

' Holds the program's shared state and helpers for award tracking: setup settings kept as
' name/value rows in an XML file, the DXCC entity table, the US state list and outline map, and
' the sorting of log records by band, mode and confirmation. LoadSetupData, SaveSetupData and
' CreateSetupFile move SetupData to and from that file. Its mode masks and confirmation fields
' then drive ToMode, ToBand and the Set...Status functions, which fill a strucLogData prepared by
' ClearLogEntry. LoadDXCCentities must run before the entity lookups, and LoadMapData before the
' state lookups, because each fills the table those lookups search. Option Compare Text makes
' every string comparison, Like match and string Select Case here ignore case. Most Sub routines
' log a failure and end the program, while several functions report failure through a Boolean
' result and ErrMsg.
Option Compare Text
Option Strict On
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Data.OleDb
Imports System.Data
Module modAwardStatistics
    ''' <summary>
    ''' Path of the setup XML that LoadSetupData reads and that SaveSetupData and CreateSetupFile
    ''' overwrite; it must be set before any of them runs.
    ''' </summary>
    Public SetupFileName As String
    Public SetupData As strucSetupData
    ''' <summary>
    ''' Snapshot of the mode masks that MasksChanged compares with SetupData.Masks; this module only
    ''' reads it.
    ''' </summary>
    Public SavedMasks As strucMasks
    Public IncludeDeleted As Boolean
    Public ProgramLogo As System.Drawing.Image = My.Resources.Resources.ProgramLogo
    ''' <summary>
    ''' Filled by LoadDXCCentities in entity-name order. Index 0 is a blank placeholder with code 0
    ''' that is marked deleted, and the real entities sit at 1 to NrEntities.
    ''' </summary>
    Public DXCCentities() As strucDXCC
    ''' <summary>
    ''' Count of real entities, which is also the upper bound of DXCCentities, because of the
    ''' placeholder at index 0.
    ''' </summary>
    Public NrEntities As UShort
    Public LogData() As strucLogData
    ''' <summary>
    ''' NrMaps and MapData are set together by LoadMapData, with MapData indexed 0 to NrMaps - 1.
    ''' </summary>
    Public NrMaps As Byte
    Public MapData() As strucMapData
    ''' <summary>
    ''' Overall latitude/longitude box enclosing every outline box and every point that LoadMapData
    ''' reads.
    ''' </summary>
    Public MapArea As strucBox
    Public WASstatus(,,) As enumStatus
    Public DXCCstatus(,,) As enumStatus
    Public DXCCcounts(,,,) As UInteger

    Public Const PI As Double = 3.14159
    Public Const BORDER As UShort = 120
    Public Const ADI As String = "ADI"
    Public Const MDB As String = "MDB"
    Public Const XML As String = "XML"

    ''' <summary>
    ''' Declared with upper bound 50, so it has 51 entries. LoadMapData fills them, and the index is
    ''' the state number that GetStateNr and ToState return.
    ''' </summary>
    Public StateData(50) As strucState

    ''' <summary>
    ''' FrequencyType values that ToBand recognises. Under Option Compare Text the Select Case match
    ''' ignores case, so "khz" also selects kHz.
    ''' </summary>
    Public Const Band As String = "Band"
    Public Const kHz As String = "kHz"
    Public Const MHz As String = "MHz"

    ''' <summary>
    ''' A mask part equal to this exact text makes IsConfirmed accept any value that IsDate can
    ''' parse, in place of a Like pattern match.
    ''' </summary>
    Public Const DATE_MASK As String = "(date}"
    ''' <summary>
    ''' Returned by GetDXCCrecordNr when no entity matches, just as NO_STATE is returned by
    ''' GetStateNr and ToState when no state matches.
    ''' </summary>
    Public Const NO_ENTITY As UShort = &HFFFF
    Public Const NO_STATE As Byte = &HFF

    Public ChallengeConfirmed As UInteger
    Public ChallengeWorked As UInteger

    ''' <summary>
    ''' Values 1 to 11 run in band order. BAND_Any is the all-bands label that BandToString shows as
    ''' empty, and BAND_None marks a frequency that ToBand could not place.
    ''' </summary>
    Public Enum enumBand As Byte
        BAND_Any = 0
        BAND_160m = 1
        BAND_80m = 2
        BAND_40m = 3
        BAND_30m = 4
        BAND_20m = 5
        BAND_17m = 6
        BAND_15m = 7
        BAND_12m = 8
        BAND_10m = 9
        BAND_6m = 10
        BAND_2m = 11
        ''' <summary>
        ''' The last band index that DXCCcounts holds.
        ''' </summary>
        BAND_All = 11
        BAND_None = 255
    End Enum

    ''' <summary>
    ''' Each value is an index into strucLogData.Status, so that array needs eQSL + 1 slots, which
    ''' ClearLogEntry allocates; Any occupies slot 0.
    ''' </summary>
    Public Enum enumMethod As Byte
        Any = 0
        Card = 1
        Direct = 2
        Bureau = 3
        Electronic = 4
        LOTW = 5
        eQSL = 6
    End Enum

    ''' <summary>
    ''' ToMode only ever returns CW, Phone, RTTY, Digital or None. Mixed is the combined label that
    ''' ModeToString shows as an empty string.
    ''' </summary>
    Public Enum enumMode As Byte
        MODE_Mixed = 0
        MODE_CW = 1
        MODE_Phone = 2
        MODE_RTTY = 3
        MODE_Digital = 4
        ''' <summary>
        ''' The last mode index that DXCCcounts holds, since Digital is counted under RTTY.
        ''' </summary>
        MODE_Full = 3
        MODE_None = 255
    End Enum

    ''' <summary>
    ''' The numeric order is Needed &lt; Worked &lt; Confirmed. GetStatus only produces Worked or
    ''' Confirmed, and Needed comes from ClearLogEntry's reset.
    ''' </summary>
    Public Enum enumStatus As Byte
        STATUS_Needed = 0
        STATUS_Worked = 1
        STATUS_Confirmed = 2
    End Enum

    ''' <summary>
    ''' Bounds in decimal degrees, built by LoadMapData from degree/minute/second byte triples.
    ''' </summary>
    Public Structure strucBox
        Public MinLat As Single
        Public MaxLat As Single
        Public MinLng As Single
        Public MaxLng As Single
    End Structure

    Public Structure strucDXCC
        Public EntityCode As UShort
        Public EntityName As String
        Public IsDeleted As Boolean
    End Structure

    Public Structure strucDataPoint
        Public Lat As Single
        Public Lng As Single
    End Structure

    ''' <summary>
    ''' One sorted log record: Entity holds a DXCC entity code, State a StateData index, and Status
    ''' one result per enumMethod slot.
    ''' </summary>
    Public Structure strucLogData
        Public Entity As UShort
        Public State As Byte
        Public Band As enumBand
        Public Mode As enumMode
        ''' <summary>
        ''' Must be sized by ClearLogEntry before any Set...Status call writes into it.
        ''' </summary>
        Public Status() As enumStatus
    End Structure

    ''' <summary>
    ''' One outline read from the map file: NrDataPts points in DataPoints plus the box stored for
    ''' it in the file; NrParts is kept as read.
    ''' </summary>
    Public Structure strucMapData
        Public StateNr As Byte
        Public NrParts As Byte
        Public NrDataPts As UShort
        Public MinLat As Single
        Public MaxLat As Single
        Public MinLng As Single
        Public MaxLng As Single
        Public DataPoints() As strucDataPoint
    End Structure

    ''' <summary>
    ''' Each mask is a list of Like patterns separated by "|", in which "*" matches any run of
    ''' characters. IsMode also gives the whole value "{ADIF}" special handling.
    ''' </summary>
    Public Structure strucMasks
        Public CWmask As String
        Public PhoneMask As String
        Public RTTYmask As String
        Public DigitalMask As String
    End Structure

    ''' <summary>
    ''' Every setting is text and is stored as one name/value row in the setup file; colours are the
    ''' decimal text of Color.ToArgb. Each confirmation method has two log field names, a mask for
    ''' each, and an AndOr word that GetStatus uses to join the two tests.
    ''' </summary>
    Public Structure strucSetupData
        Public TemplateName As String
        Public LogFileType As String
        Public LogFileName As String
        Public LogTable As String
        Public FrequencyField As String
        Public FrequencyType As String
        Public EntityField As String
        Public StateField As String
        Public ModeField As String
        Public Masks As strucMasks
        Public NeededColor As String
        Public WorkedColor As String
        Public ConfirmedColor As String
        Public ConfirmedCardField1 As String
        Public ConfirmedCardMask1 As String
        Public ConfirmedCardAndOr As String
        Public ConfirmedCardField2 As String
        Public ConfirmedCardMask2 As String
        Public ConfirmedDirectField1 As String
        Public ConfirmedDirectMask1 As String
        Public ConfirmedDirectAndOr As String
        Public ConfirmedDirectField2 As String
        Public ConfirmedDirectMask2 As String
        Public ConfirmedBureauField1 As String
        Public ConfirmedBureauMask1 As String
        Public ConfirmedBureauAndOr As String
        Public ConfirmedBureauField2 As String
        Public ConfirmedBureauMask2 As String
        Public ConfirmedElectronicField1 As String
        Public ConfirmedElectronicMask1 As String
        Public ConfirmedElectronicField2 As String
        Public ConfirmedElectronicMask2 As String
        Public ConfirmedElectronicAndOr As String
        Public ConfirmedLOTWField1 As String
        Public ConfirmedLOTWMask1 As String
        Public ConfirmedLOTWAndOr As String
        Public ConfirmedLOTWField2 As String
        Public ConfirmedLOTWMask2 As String
        Public ConfirmedeQSLField1 As String
        Public ConfirmedeQSLMask1 As String
        Public ConfirmedeQSLAndOr As String
        Public ConfirmedeQSLField2 As String
        Public ConfirmedeQSLMask2 As String
        Public MainWindowColor As String
        Public ProgressBarColor As String
        Public ButtonHighlightColor As String
        Public WASmapColor As String
        Public WASlistColor As String
        Public DXCCchartColor As String
        Public DXCClistColor As String
    End Structure

    Public Structure strucState
        Public Abbrev As String
        Public StateName As String
        Public MapColor As Color
    End Structure

    ''' <summary>
    ''' Adds an empty "SetupData" table with ParameterName and ParameterValue columns to ds, the
    ''' layout that GetSetupDataParameter and SetSetupDataParameter expect. On failure it logs the
    ''' exception, puts the message in ErrMsg and returns False. The table is added before its
    ''' columns, so it may already be in ds when a column step fails.
    ''' </summary>
    Private Function CreateSetupDataTable(ByRef ds As DataSet, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            Dim t As DataTable = ds.Tables.Add("SetupData")

            If Not AddDataColumn(t, "ParameterName", True, "", ErrMsg) Then Throw New ApplicationException(ErrMsg)
            If Not AddDataColumn(t, "ParameterValue", True, "", ErrMsg) Then Throw New ApplicationException(ErrMsg)

            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            LogException(ex, False)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Looks up the row for ParameterName with a DataTable.Select filter and returns its value as
    ''' text. A missing row, a DBNull value, a missing table or any other exception all give "", so
    ''' callers cannot tell an absent setting from an empty one. If several rows match, only the
    ''' first is read.
    ''' </summary>
    Private Function GetSetupDataParameter(ByRef dsSetup As DataSet, ByVal ParameterName As String) As String
        Try
            Dim r() As DataRow = dsSetup.Tables("SetupData").Select("ParameterName = '" & ParameterName & "'")

            If r.Length = 0 Then
                Return ""
            End If

            If IsDBNull(r(0).Item("ParameterValue")) Then
                Return ""
            End If

            GetSetupDataParameter = CStr(r(0).Item("ParameterValue"))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Splits the mask at "|" and returns True as soon as one part accepts StatusStr. The DATE_MASK
    ''' part accepts any parseable date; every other part is a Like pattern, matched without regard
    ''' to case. Example: the mask "Y|V" accepts "y" and "V" but not "N". An empty mask splits into
    ''' one empty pattern, which accepts only an empty StatusStr.
    ''' </summary>
    Private Function IsConfirmed(ByVal StatusStr As String, ByVal strMask As String) As Boolean
        Try
            Dim MaskParts() As String = Split(strMask, "|", , CompareMethod.Text)

            For i As Integer = 0 To MaskParts.Length - 1
                If MaskParts(i) = DATE_MASK Then
                    ' A non-date value does not end the test here; the loop goes on to the
                    ' remaining mask parts.
                    If IsDate(StatusStr) Then Return True
                Else
                    If StatusStr Like MaskParts(i) Then Return True
                End If
            Next

            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Picks the setup mask for ModeType and tests ModeStr against each "|"-separated Like pattern.
    ''' MODE_Mixed and MODE_None select no mask, so Mask stays "" and only an empty ModeStr can
    ''' match.
    ''' </summary>
    Private Function IsMode(ByVal ModeStr As String, ByVal ModeType As enumMode) As Boolean
        Try
            Dim Mask As String = ""

            Select Case ModeType
                Case enumMode.MODE_CW
                    Mask = SetupData.Masks.CWmask
                Case enumMode.MODE_Phone
                    Mask = SetupData.Masks.PhoneMask
                Case enumMode.MODE_RTTY
                    Mask = SetupData.Masks.RTTYmask
                Case enumMode.MODE_Digital
                    Mask = SetupData.Masks.DigitalMask
            End Select

            ' The "{ADIF}" mask, in any letter case under Option Compare Text, skips pattern
            ' matching and compares ADIF_TranslateModeEnum's result with the requested mode.
            If Mask = "{ADIF}" Then Return (ADIF_TranslateModeEnum(ModeStr) = ModeType)

            Dim MaskParts() As String = Split(Mask, "|", , CompareMethod.Text)

            For i As Integer = 0 To MaskParts.Length - 1
                ' Patterns without wildcards must match the whole string. With the default CW mask
                ' "CW", "cw" matches but "CW-R" does not.
                If ModeStr Like MaskParts(i) Then Return True
            Next

            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds a row when the name is absent and otherwise overwrites the first matching row's value,
    ''' so repeated calls for one name never create duplicates. dsSetup must already hold the
    ''' SetupData table. Any exception is discarded, and the caller gets no indication of it.
    ''' </summary>
    Private Sub SetSetupDataParameter(ByVal ParameterName As String, ByVal NewValue As String, ByRef dsSetup As DataSet)
        Try
            Dim t As DataTable = dsSetup.Tables("SetupData")
            Dim r() As DataRow = t.Select("ParameterName = '" & ParameterName & "'")

            If r.Length = 0 Then
                Dim r1 As DataRow = t.NewRow

                r1.Item("ParameterName") = ParameterName
                r1.Item("ParameterValue") = NewValue
                t.Rows.Add(r1)
            Else
                r(0).Item("ParameterValue") = NewValue
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' BAND_All shares the value 11 with BAND_2m and therefore prints "2m". BAND_Any prints "", and
    ''' BAND_None or any undefined value prints "&lt;error&gt;".
    ''' </summary>
    Public Function BandToString(Band As enumBand) As String
        Try
            Select Case Band
                Case enumBand.BAND_Any
                    Return ""
                Case enumBand.BAND_160m
                    Return "160m"
                Case enumBand.BAND_80m
                    Return "80m"
                Case enumBand.BAND_40m
                    Return "40m"
                Case enumBand.BAND_30m
                    Return "30m"
                Case enumBand.BAND_20m
                    Return "20m"
                Case enumBand.BAND_17m
                    Return "17m"
                Case enumBand.BAND_15m
                    Return "15m"
                Case enumBand.BAND_12m
                    Return "12m"
                Case enumBand.BAND_10m
                    Return "10m"
                Case enumBand.BAND_6m
                    Return "6m"
                Case enumBand.BAND_2m
                    Return "2m"
                Case Else
                    Return "<error>"
            End Select
        Catch ex As Exception
            Return "<error>"
        End Try
    End Function

    ''' <summary>
    ''' True when deleted entities are included or the entity at RecNr is current. VB's Or evaluates
    ''' both operands, so DXCCentities(RecNr) is always read and RecNr must be a valid index even
    ''' when InclDel is True. The placeholder at index 0 passes only when InclDel is True.
    ''' </summary>
    Public Function DeletedStatusOK(InclDel As Boolean, RecNr As UShort) As Boolean
        Return (InclDel Or DXCCentities(RecNr).IsDeleted = False)
    End Function

    ''' <summary>
    ''' Maps an entity code to its position in the name-sorted DXCCentities by a linear search from
    ''' index 1, which skips the placeholder. Code 0 returns NO_ENTITY at once, because it is the
    ''' placeholder's code. Example: if the entity with code 291 sorted to index 230, the call with
    ''' 291 returns 230.
    ''' </summary>
    Public Function GetDXCCrecordNr(ByVal DXCCcode As UShort) As UShort
        If DXCCcode = 0 Then Return NO_ENTITY

        For i As UShort = 1 To CUShort(DXCCentities.Length - 1)
            If DXCCentities(i).EntityCode = DXCCcode Then Return i
        Next

        Return NO_ENTITY
    End Function

    ''' <summary>
    ''' Copies the record for a code into DXCCdata. An unknown code gives RecNr = NO_ENTITY (65535),
    ''' which lies past the table's upper bound whenever fewer entities are loaded. The indexing
    ''' then throws, and the function returns False with DXCCdata left as it was.
    ''' </summary>
    Public Function GetDXCCdata(ByVal DXCCcode As UShort, ByRef DXCCdata As strucDXCC, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            Dim RecNr As UShort = GetDXCCrecordNr(DXCCcode)

            DXCCdata = DXCCentities(RecNr)

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Matches the abbreviation only, without regard to case; for example "ny" returns 29. A name
    ''' that matches no abbreviation returns NO_STATE.
    ''' </summary>
    Public Function GetStateNr(StateAbbrev As String) As Byte
        For i As Byte = 0 To CByte(StateData.Length - 1)
            If (StateData(i).Abbrev = StateAbbrev) Then Return i
        Next

        Return NO_STATE
    End Function

    ''' <summary>
    ''' Decides Worked or Confirmed for one confirmation method from up to two log field tests. A
    ''' test counts only when both its field name and its mask are set. With two tests, AndOr ("AND"
    ''' or "OR", in any case) joins them, and any other AndOr text leaves Status False. With one
    ''' test its result is used alone, and with none the record is Worked.
    ''' </summary>
    Public Function GetStatus(ByVal Field1Value As String, ByVal Field2Value As String, ByVal Field1 As String, ByVal Field2 As String, ByVal Mask1 As String, ByVal Mask2 As String, ByVal AndOr As String, ByRef QSOstatus As enumStatus, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            Dim Valid1 As Boolean = True
            Dim Valid2 As Boolean = True
            Dim Status1 As Boolean = False
            Dim Status2 As Boolean = False
            Dim Status As Boolean = False

            If Field1 = "" Or Mask1 = "" Then
                Valid1 = False
            Else
                Status1 = IsConfirmed(Field1Value, Mask1)
            End If

            If Field2 = "" Or Mask2 = "" Then
                Valid2 = False
            Else
                Status2 = IsConfirmed(Field2Value, Mask2)
            End If

            ' Example: Field1Value "Y" against mask "Y" is True and Field2Value "N" against mask
            ' "Y" is False, so AndOr "or" gives Confirmed while "AND" gives Worked.
            If Valid1 And Valid2 Then
                Select Case UCase(AndOr)
                    Case "AND"
                        Status = Status1 And Status2
                    Case "OR"
                        Status = Status1 Or Status2
                End Select
            Else
                If Valid1 Then
                    Status = Status1
                Else
                    If Valid2 Then
                        Status = Status2
                    Else
                        Status = False
                    End If
                End If
            End If

            ' This branch never yields STATUS_Needed, so a record that reaches GetStatus is at
            ' least Worked for this method.
            If Status Then
                QSOstatus = enumStatus.STATUS_Confirmed
            Else
                QSOstatus = enumStatus.STATUS_Worked
            End If

            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the setup XML at SetupFileName into SetupData. With MasksOnly, only the four mode
    ''' masks are refreshed and every other setting keeps its current value. A missing parameter
    ''' reads as "", and so does every parameter while there is no setup file yet (first use).
    ''' </summary>
    Public Function LoadSetupData(ByVal MasksOnly As Boolean, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            Dim strDefaultValue As String = ""
            Dim Lines() As String = Nothing
            Dim ds As New System.Data.DataSet

            ' The file is read only if it exists. Without it, ds has no SetupData table, so each
            ' GetSetupDataParameter call fails inside its own Try and returns "", and the default
            ' branches below then supply the colours.
            If My.Computer.FileSystem.FileExists(SetupFileName) AndAlso Not LoadXMLdata(SetupFileName, ds, Lines, ErrMsg) Then Throw New ApplicationException(ErrMsg)

            If Not MasksOnly Then
                SetupData.TemplateName = GetSetupDataParameter(ds, "TemplateName")
                SetupData.LogFileType = GetSetupDataParameter(ds, "LogFileType")

                SetupData.LogFileName = GetSetupDataParameter(ds, "LogFileName")
                SetupData.LogTable = GetSetupDataParameter(ds, "LogTable")

                SetupData.FrequencyField = GetSetupDataParameter(ds, "FrequencyField")
                SetupData.FrequencyType = GetSetupDataParameter(ds, "FrequencyType")

                SetupData.ModeField = GetSetupDataParameter(ds, "ModeField")

                SetupData.EntityField = GetSetupDataParameter(ds, "EntityField")

                SetupData.StateField = GetSetupDataParameter(ds, "StateField")

                ' An empty colour setting falls back to a Color's ToArgb value written as decimal
                ' text, the same form that saved colours take. A stored value such as "0" is not
                ' empty and is kept as it is.
                strDefaultValue = GetSetupDataParameter(ds, "NeededColor")
                If strDefaultValue = "" Then
                    SetupData.NeededColor = CStr(Color.Pink.ToArgb)
                Else
                    SetupData.NeededColor = strDefaultValue
                End If

                strDefaultValue = GetSetupDataParameter(ds, "WorkedColor")
                If strDefaultValue = "" Then
                    SetupData.WorkedColor = CStr(Color.Yellow.ToArgb)
                Else
                    SetupData.WorkedColor = strDefaultValue
                End If

                strDefaultValue = GetSetupDataParameter(ds, "ConfirmedColor")
                If strDefaultValue = "" Then
                    SetupData.ConfirmedColor = CStr(Color.Green.ToArgb)
                Else
                    SetupData.ConfirmedColor = strDefaultValue
                End If

                SetupData.ConfirmedCardField1 = GetSetupDataParameter(ds, "ConfirmedCardField1")
                SetupData.ConfirmedCardMask1 = GetSetupDataParameter(ds, "ConfirmedCardMask1")
                SetupData.ConfirmedCardAndOr = GetSetupDataParameter(ds, "ConfirmedCardAndOr")
                SetupData.ConfirmedCardField2 = GetSetupDataParameter(ds, "ConfirmedCardField2")
                SetupData.ConfirmedCardMask2 = GetSetupDataParameter(ds, "ConfirmedCardMask2")

                SetupData.ConfirmedDirectField1 = GetSetupDataParameter(ds, "ConfirmedDirectField1")
                SetupData.ConfirmedDirectMask1 = GetSetupDataParameter(ds, "ConfirmedDirectMask1")
                SetupData.ConfirmedDirectAndOr = GetSetupDataParameter(ds, "ConfirmedDirectAndOr")
                SetupData.ConfirmedDirectField2 = GetSetupDataParameter(ds, "ConfirmedDirectField2")
                SetupData.ConfirmedDirectMask2 = GetSetupDataParameter(ds, "ConfirmedDirectMask2")

                SetupData.ConfirmedBureauField1 = GetSetupDataParameter(ds, "ConfirmedBureauField1")
                SetupData.ConfirmedBureauMask1 = GetSetupDataParameter(ds, "ConfirmedBureauMask1")
                SetupData.ConfirmedBureauAndOr = GetSetupDataParameter(ds, "ConfirmedBureauAndOr")
                SetupData.ConfirmedBureauField2 = GetSetupDataParameter(ds, "ConfirmedBureauField2")
                SetupData.ConfirmedBureauMask2 = GetSetupDataParameter(ds, "ConfirmedBureauMask2")

                SetupData.ConfirmedElectronicField1 = GetSetupDataParameter(ds, "ConfirmedElectronicField1")
                SetupData.ConfirmedElectronicMask1 = GetSetupDataParameter(ds, "ConfirmedElectronicMask1")
                SetupData.ConfirmedElectronicAndOr = GetSetupDataParameter(ds, "ConfirmedElectronicAndOr")
                SetupData.ConfirmedElectronicField2 = GetSetupDataParameter(ds, "ConfirmedElectronicField2")
                SetupData.ConfirmedElectronicMask2 = GetSetupDataParameter(ds, "ConfirmedElectronicMask2")

                SetupData.ConfirmedLOTWField1 = GetSetupDataParameter(ds, "ConfirmedLOTWField1")
                SetupData.ConfirmedLOTWMask1 = GetSetupDataParameter(ds, "ConfirmedLOTWMask1")
                SetupData.ConfirmedLOTWAndOr = GetSetupDataParameter(ds, "ConfirmedLOTWAndOr")
                SetupData.ConfirmedLOTWField2 = GetSetupDataParameter(ds, "ConfirmedLOTWField2")
                SetupData.ConfirmedLOTWMask2 = GetSetupDataParameter(ds, "ConfirmedLOTWMask2")

                SetupData.ConfirmedeQSLField1 = GetSetupDataParameter(ds, "ConfirmedeQSLField1")
                SetupData.ConfirmedeQSLMask1 = GetSetupDataParameter(ds, "ConfirmedeQSLMask1")
                SetupData.ConfirmedeQSLAndOr = GetSetupDataParameter(ds, "ConfirmedeQSLAndOr")
                SetupData.ConfirmedeQSLField2 = GetSetupDataParameter(ds, "ConfirmedeQSLField2")
                SetupData.ConfirmedeQSLMask2 = GetSetupDataParameter(ds, "ConfirmedeQSLMask2")

                ' The window, progress bar, button and list colours follow the same
                ' empty-means-default rule as the three status colours above.
                strDefaultValue = GetSetupDataParameter(ds, "MainWindowColor")
                If strDefaultValue = "" Then
                    SetupData.MainWindowColor = CStr(Color.Silver.ToArgb)
                Else
                    SetupData.MainWindowColor = strDefaultValue
                End If

                strDefaultValue = GetSetupDataParameter(ds, "ProgressBarColor")
                If strDefaultValue = "" Then
                    SetupData.ProgressBarColor = CStr(Color.RoyalBlue.ToArgb)
                Else
                    SetupData.ProgressBarColor = strDefaultValue
                End If

                strDefaultValue = GetSetupDataParameter(ds, "ButtonHighlightColor")
                If strDefaultValue = "" Then
                    SetupData.ButtonHighlightColor = CStr(Color.SkyBlue.ToArgb)
                Else
                    SetupData.ButtonHighlightColor = strDefaultValue
                End If

                strDefaultValue = GetSetupDataParameter(ds, "WASmapColor")
                If strDefaultValue = "" Then
                    SetupData.WASmapColor = CStr(Color.Gainsboro.ToArgb)
                Else
                    SetupData.WASmapColor = strDefaultValue
                End If

                strDefaultValue = GetSetupDataParameter(ds, "WASlistColor")
                If strDefaultValue = "" Then
                    SetupData.WASlistColor = CStr(Color.Gainsboro.ToArgb)
                Else
                    SetupData.WASlistColor = strDefaultValue
                End If

                strDefaultValue = GetSetupDataParameter(ds, "DXCCchartColor")
                If strDefaultValue = "" Then
                    SetupData.DXCCchartColor = CStr(Color.Gainsboro.ToArgb)
                Else
                    SetupData.DXCCchartColor = strDefaultValue
                End If

                strDefaultValue = GetSetupDataParameter(ds, "DXCClistColor")
                If strDefaultValue = "" Then
                    SetupData.DXCClistColor = CStr(Color.Gainsboro.ToArgb)
                Else
                    SetupData.DXCClistColor = strDefaultValue
                End If
            End If

            ' The masks are read in both modes, which is what lets MasksOnly refresh them alone.
            ' With no setup file they become "", and IsMode then matches only empty mode strings.
            SetupData.Masks.CWmask = GetSetupDataParameter(ds, "CWmask")
            SetupData.Masks.PhoneMask = GetSetupDataParameter(ds, "PhoneMask")
            SetupData.Masks.RTTYmask = GetSetupDataParameter(ds, "RTTYmask")
            SetupData.Masks.DigitalMask = GetSetupDataParameter(ds, "DigitalMask")

            ds.Dispose()

            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' True if any of the four masks differs. Under Option Compare Text the &lt;&gt; comparisons
    ''' ignore case, so changing a mask only from "cw" to "CW" reports no change.
    ''' </summary>
    Public Function MasksChanged() As Boolean
        Return (SavedMasks.CWmask <> SetupData.Masks.CWmask Or SavedMasks.DigitalMask <> SetupData.Masks.DigitalMask Or SavedMasks.PhoneMask <> SetupData.Masks.PhoneMask Or SavedMasks.RTTYmask <> SetupData.Masks.RTTYmask)
    End Function

    ''' <summary>
    ''' MODE_Full shares the value 3 with MODE_RTTY and therefore prints "RTTY". MODE_None and
    ''' undefined values keep the initial "&lt;error&gt;", and MODE_Mixed prints "".
    ''' </summary>
    Public Function ModeToString(Mode As enumMode) As String
        ModeToString = "<error>"

        Select Case Mode
            Case enumMode.MODE_Mixed
                ModeToString = ""
            Case enumMode.MODE_CW
                ModeToString = "CW"
            Case enumMode.MODE_Phone
                ModeToString = "Phone"
            Case enumMode.MODE_RTTY
                ModeToString = "RTTY"
            Case enumMode.MODE_Digital
                ModeToString = "Digital"
        End Select
    End Function

    ''' <summary>
    ''' Runs GetStatus with the bureau settings and writes the result straight into
    ''' LogEntry.Status(Bureau) through the ByRef array element. The Status array must already be
    ''' sized by ClearLogEntry; otherwise the index throws, and the function returns False with the
    ''' message in ErrMsg. Field1Value and Field2Value are the record's values for the two
    ''' configured fields.
    ''' </summary>
    Public Function SetBureauStatus(ByVal Field1Value As String, ByVal Field2Value As String, ByRef LogEntry As strucLogData, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            If Not GetStatus(Field1Value, Field2Value, SetupData.ConfirmedBureauField1, SetupData.ConfirmedBureauField2, SetupData.ConfirmedBureauMask1, SetupData.ConfirmedBureauMask2, SetupData.ConfirmedBureauAndOr, LogEntry.Status(enumMethod.Bureau), ErrMsg) Then Throw New ApplicationException(ErrMsg)

            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as SetBureauStatus, using the card settings and the Card slot. The six
    ''' Set...Status functions differ only in the setup fields they pass and the Status slot they
    ''' fill.
    ''' </summary>
    Public Function SetCardStatus(ByVal Field1Value As String, ByVal Field2Value As String, ByRef LogEntry As strucLogData, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            If Not GetStatus(Field1Value, Field2Value, SetupData.ConfirmedCardField1, SetupData.ConfirmedCardField2, SetupData.ConfirmedCardMask1, SetupData.ConfirmedCardMask2, SetupData.ConfirmedCardAndOr, LogEntry.Status(enumMethod.Card), ErrMsg) Then Throw New ApplicationException(ErrMsg)

            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same pattern, using the direct settings and writing the Direct slot.
    ''' </summary>
    Public Function SetDirectStatus(ByVal Field1Value As String, ByVal Field2Value As String, ByRef LogEntry As strucLogData, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            If Not GetStatus(Field1Value, Field2Value, SetupData.ConfirmedDirectField1, SetupData.ConfirmedDirectField2, SetupData.ConfirmedDirectMask1, SetupData.ConfirmedDirectMask2, SetupData.ConfirmedDirectAndOr, LogEntry.Status(enumMethod.Direct), ErrMsg) Then Throw New ApplicationException(ErrMsg)

            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same pattern, using the LOTW settings and writing the LOTW slot.
    ''' </summary>
    Public Function SetLOTWStatus(ByVal Field1Value As String, ByVal Field2Value As String, ByRef LogEntry As strucLogData, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            If Not GetStatus(Field1Value, Field2Value, SetupData.ConfirmedLOTWField1, SetupData.ConfirmedLOTWField2, SetupData.ConfirmedLOTWMask1, SetupData.ConfirmedLOTWMask2, SetupData.ConfirmedLOTWAndOr, LogEntry.Status(enumMethod.LOTW), ErrMsg) Then Throw New ApplicationException(ErrMsg)

            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same pattern, using the eQSL settings and writing the eQSL slot.
    ''' </summary>
    Public Function SeteQSLStatus(ByVal Field1Value As String, ByVal Field2Value As String, ByRef LogEntry As strucLogData, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            If Not GetStatus(Field1Value, Field2Value, SetupData.ConfirmedeQSLField1, SetupData.ConfirmedeQSLField2, SetupData.ConfirmedeQSLMask1, SetupData.ConfirmedeQSLMask2, SetupData.ConfirmedeQSLAndOr, LogEntry.Status(enumMethod.eQSL), ErrMsg) Then Throw New ApplicationException(ErrMsg)

            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same pattern, using the electronic settings and writing the Electronic slot, which is
    ''' separate from the LOTW and eQSL slots.
    ''' </summary>
    Public Function SetElectronicStatus(ByVal Field1Value As String, ByVal Field2Value As String, ByRef LogEntry As strucLogData, Optional ByRef ErrMsg As String = "") As Boolean
        Try
            If Not GetStatus(Field1Value, Field2Value, SetupData.ConfirmedElectronicField1, SetupData.ConfirmedElectronicField2, SetupData.ConfirmedElectronicMask1, SetupData.ConfirmedElectronicMask2, SetupData.ConfirmedElectronicAndOr, LogEntry.Status(enumMethod.Electronic), ErrMsg) Then Throw New ApplicationException(ErrMsg)

            Return True
        Catch ex As Exception
            ErrMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Converts the value to MHz and then picks the band whose range holds it. Val reads the
    ''' leading number, so text with no leading number gives 0 and BAND_None. Example: "14025" with
    ''' kHz gives 14.025 and BAND_20m, while "7.5" with MHz falls outside 7.0 to 7.3 and gives
    ''' BAND_None.
    ''' </summary>
    Public Function ToBand(ByVal FreqStr As String, ByVal FreqType As String) As enumBand
        Dim Freq As Single

        Select FreqType
            Case kHz
                Freq = CSng(Val(FreqStr) / 1000.0)
            Case MHz
                Freq = CSng(Val(FreqStr))
            ' Each band label prefix maps to a frequency inside that band's range below. Order
            ' matters: "60*" is tested before "6*" and "20*" before "2*", so "60m" maps to 0 (no
            ' band) and "20m" to 14.175 rather than to 2m. "75*" is treated as 80m.
            Case Band
                If FreqStr Like "160*" Then
                    Freq = 1.9F
                ElseIf FreqStr Like "80*" Then
                    Freq = 3.75F
                ElseIf FreqStr Like "75*" Then
                    Freq = 3.75F
                ElseIf FreqStr Like "60*" Then
                    Freq = 0.0F
                ElseIf FreqStr Like "40*" Then
                    Freq = 7.15F
                ElseIf FreqStr Like "30*" Then
                    Freq = 10.125F
                ElseIf FreqStr Like "20*" Then
                    Freq = 14.175F
                ElseIf FreqStr Like "17*" Then
                    Freq = 18.118F
                ElseIf FreqStr Like "15*" Then
                    Freq = 21.225F
                ElseIf FreqStr Like "12*" Then
                    Freq = 24.94F
                ElseIf FreqStr Like "10*" Then
                    Freq = 28.85F
                ElseIf FreqStr Like "6*" Then
                    Freq = 52.0F
                ElseIf FreqStr Like "2*" Then
                    Freq = 146.0F
                Else
                    Freq = 0
                End If
        End Select

        ' Both ends of each range are inclusive. Values in the gaps between ranges, below 1.8 or
        ' above 148 give BAND_None.
        Select Case Freq
            Case 1.8F To 2.0F
                Return enumBand.BAND_160m
            Case 3.5F To 4.0F
                Return enumBand.BAND_80m
            Case 7.0F To 7.3F
                Return enumBand.BAND_40m
            Case 10.1F To 10.15F
                Return enumBand.BAND_30m
            Case 14.0F To 14.35F
                Return enumBand.BAND_20m
            Case 18.068F To 18.168F
                Return enumBand.BAND_17m
            Case 21.0F To 21.45F
                Return enumBand.BAND_15m
            Case 24.89F To 24.99F
                Return enumBand.BAND_12m
            Case 28.0F To 29.7F
                Return enumBand.BAND_10m
            Case 50.0F To 54.0F
                Return enumBand.BAND_6m
            Case 144.0F To 148.0F
                Return enumBand.BAND_2m
            Case Else
                Return enumBand.BAND_None
        End Select
    End Function

    ''' <summary>
    ''' Tests the masks in the order CW, Phone, RTTY, Digital, so a string that two masks accept
    ''' takes the earlier mode. With the default masks, "BPSK31" fails the first three and matches
    ''' "*PSK*", giving Digital, and "USB" gives Phone. A string that no mask accepts gives
    ''' MODE_None.
    ''' </summary>
    Public Function ToMode(ByVal ModeStr As String) As enumMode
        If IsMode(ModeStr, enumMode.MODE_CW) Then Return enumMode.MODE_CW
        If IsMode(ModeStr, enumMode.MODE_Phone) Then Return enumMode.MODE_Phone
        If IsMode(ModeStr, enumMode.MODE_RTTY) Then Return enumMode.MODE_RTTY
        If IsMode(ModeStr, enumMode.MODE_Digital) Then Return enumMode.MODE_Digital

        Return enumMode.MODE_None
    End Function

    ''' <summary>
    ''' Accepts either the abbreviation or the full name, without regard to case, so "ny", "New
    ''' York" and "NEW YORK" all return 29. Before LoadMapData fills StateData, the fields are
    ''' Nothing, which VB treats as equal to "", so an empty StateStr would return 0.
    ''' </summary>
    Public Function ToState(StateStr As String) As Byte
        For i As Byte = 0 To CByte(StateData.Length - 1)
            If StateStr = StateData(i).Abbrev Or StateStr = StateData(i).StateName Then Return i
        Next

        Return NO_STATE
    End Function

    ''' <summary>
    ''' Resets a record before it is sorted. ReDim allocates a new Status array with slots 0 to eQSL
    ''' (seven in all), so no statuses carry over from earlier use. The loop sets every slot to
    ''' Needed. Band and Mode start as None, so a value that is never parsed stays unplaced.
    ''' </summary>
    Public Sub ClearLogEntry(ByRef LogEntry As strucLogData)
        Try
            LogEntry.Entity = 0
            LogEntry.State = 0
            LogEntry.Band = enumBand.BAND_None
            LogEntry.Mode = enumMode.MODE_None
            ReDim LogEntry.Status(enumMethod.eQSL)
            For I As enumMethod = enumMethod.Any To enumMethod.eQSL
                LogEntry.Status(I) = enumStatus.STATUS_Needed
            Next

        Catch ex As Exception
            ' A failure here ends the program, because later steps index the Status array.
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a Jet 4.0 OLE DB connection to FileName and hands it back through c; the caller owns
    ''' it and must close it. Any failure to open is logged and ends the program, so after a normal
    ''' return c is open.
    ''' </summary>
    Public Sub ConnectMDB(ByVal FileName As String, ByRef c As OleDbConnection)
        Try
            c = New OleDbConnection
            c.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;Data source=" & FileName
            c.Open()
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a starter setup file: a dataset named MyName holding a SetupData table built inline,
    ''' filled with defaults and saved to SetupFileName. It sets TemplateName to "Other", default
    ''' mode masks and "0" for the three status colours. It omits the window, chart and list
    ''' colours, so LoadSetupData supplies its defaults for those.
    ''' </summary>
    Public Sub CreateSetupFile()
        Try
            Dim NewDS As New DataSet(MyName)
            Dim t As New DataTable("SetupData")
            Dim c1 As New DataColumn("ParameterName", Type.GetType("System.String"))
            Dim c2 As New DataColumn("ParameterValue", Type.GetType("System.String"))

            t.Columns.Add(c1)
            t.Columns.Add(c2)

            NewDS.Tables.Add(t)

            SetSetupDataParameter("TemplateName", "Other", NewDS)
            SetSetupDataParameter("LogFileType", "", NewDS)
            SetSetupDataParameter("LogFileName", "", NewDS)
            SetSetupDataParameter("LogTable", "", NewDS)
            SetSetupDataParameter("FrequencyField", "", NewDS)
            SetSetupDataParameter("FrequencyType", "", NewDS)
            SetSetupDataParameter("EntityField", "", NewDS)
            SetSetupDataParameter("StateField", "", NewDS)
            SetSetupDataParameter("ModeField", "", NewDS)
            SetSetupDataParameter("CWmask", "CW", NewDS)
            ' The default masks are Like patterns. Entries without "*" must match the whole mode
            ' string, while "*PSK*" accepts both "BPSK31" and "QPSK63" and "JT*" accepts "JT65".
            SetSetupDataParameter("PhoneMask", "SSB|LSB|USB|AM|FM", NewDS)
            SetSetupDataParameter("RTTYmask", "RTTY|RTTYM|FSK|AFSK", NewDS)
            SetSetupDataParameter("DigitalMask", "AMTOR*|ASCI*|CHIP*|CLO*|DOMINO*|*HELL*|FSK31|FSK441|GTOR|HFSK|JT*|MFSK*|MT63|OLIVIA|PAC*|PAX*|PKT|*PSK*|Q15|THRB*|THOR|TOR", NewDS)
            SetSetupDataParameter("NeededColor", "0", NewDS)
            SetSetupDataParameter("WorkedColor", "0", NewDS)
            SetSetupDataParameter("ConfirmedColor", "0", NewDS)

            SetSetupDataParameter("ConfirmedCardField1", "", NewDS)
            SetSetupDataParameter("ConfirmedCardMask1", "", NewDS)
            SetSetupDataParameter("ConfirmedCardAndOr", "", NewDS)
            SetSetupDataParameter("ConfirmedCardField2", "", NewDS)
            SetSetupDataParameter("ConfirmedCardMask2", "", NewDS)

            SetSetupDataParameter("ConfirmedDirectField1", "", NewDS)
            SetSetupDataParameter("ConfirmedDirectMask1", "", NewDS)
            SetSetupDataParameter("ConfirmedDirectAndOr", "", NewDS)
            SetSetupDataParameter("ConfirmedDirectField2", "", NewDS)
            SetSetupDataParameter("ConfirmedDirectMask2", "", NewDS)

            SetSetupDataParameter("ConfirmedBureauField1", "", NewDS)
            SetSetupDataParameter("ConfirmedBureauMask1", "", NewDS)
            SetSetupDataParameter("ConfirmedBureauAndOr", "", NewDS)
            SetSetupDataParameter("ConfirmedBureauField2", "", NewDS)
            SetSetupDataParameter("ConfirmedBureauMask2", "", NewDS)

            SetSetupDataParameter("ConfirmedElectronicField1", "", NewDS)
            SetSetupDataParameter("ConfirmedElectronicMask1", "", NewDS)
            SetSetupDataParameter("ConfirmedElectronicAndOr", "", NewDS)
            SetSetupDataParameter("ConfirmedElectronicField2", "", NewDS)
            SetSetupDataParameter("ConfirmedElectronicMask2", "", NewDS)

            SetSetupDataParameter("ConfirmedLOTWField1", "", NewDS)
            SetSetupDataParameter("ConfirmedLOTWMask1", "", NewDS)
            SetSetupDataParameter("ConfirmedLOTWAndOr", "", NewDS)
            SetSetupDataParameter("ConfirmedLOTWField2", "", NewDS)
            SetSetupDataParameter("ConfirmedLOTWMask2", "", NewDS)

            SetSetupDataParameter("ConfirmedeQSLField1", "", NewDS)
            SetSetupDataParameter("ConfirmedeQSLMask1", "", NewDS)
            SetSetupDataParameter("ConfirmedeQSLAndOr", "", NewDS)
            SetSetupDataParameter("ConfirmedeQSLField2", "", NewDS)
            SetSetupDataParameter("ConfirmedeQSLMask2", "", NewDS)

            Dim ErrMsg As String = ""
            ' A failed save is raised here and ends the program through the Catch.
            If Not SaveXMLdata(SetupFileName, NewDS, ErrMsg) Then Throw New ApplicationException(ErrMsg)
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' Reads DXCC.xml from MyDataPath and rebuilds DXCCentities. Only rows with EntityCode &gt; 0
    ''' are kept, sorted by EntityName. The array is sized to NrEntities so that index 0 holds the
    ''' placeholder and sorted row k goes to index k + 1. Example: 340 matching rows give NrEntities
    ''' = 340 and indices 0 to 340.
    ''' </summary>
    Public Sub LoadDXCCentities()
        Try
            Dim ErrMsg As String = ""
            Dim ds As New DataSet()
            Dim t As DataTable
            Dim r() As DataRow

            If Not LoadXMLdata(MyDataPath & "DXCC.xml", ds, Nothing, ErrMsg) Then Throw New ApplicationException(ErrMsg)

            t = ds.Tables("DXCC")
            r = t.Select("EntityCode > 0", "EntityName ASC")

            NrEntities = CUShort(r.Length)

            ReDim DXCCentities(NrEntities)

            DXCCentities(0).EntityCode = 0
            DXCCentities(0).EntityName = ""
            ' The placeholder is marked deleted, so DeletedStatusOK accepts it only when deleted
            ' entities are included.
            DXCCentities(0).IsDeleted = True

            For i As UShort = 1 To NrEntities
                ' Val reads the leading digits of the stored text. CUShort throws for values
                ' outside 0 to 65535, which ends the program through the Catch.
                DXCCentities(i).EntityCode = CUShort(Val(r(i - 1).Item("EntityCode").ToString))
                DXCCentities(i).EntityName = r(i - 1).Item("EntityName").ToString
                DXCCentities(i).IsDeleted = IsTrue(r(i - 1).Item("IsDeleted").ToString)
            Next

            ds.Dispose()
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the binary outline file USAmap.dat from MyPath into MapData and MapArea. It then fills
    ''' the fixed StateData table and sets every state's map colour to white. Any read failure ends
    ''' the program.
    ''' </summary>
    Public Sub LoadMapData()
        Try
            Dim d1, d2, d3 As Byte
            Dim NrDataPts As UShort
            Dim PointerArr() As UInteger
            Dim i As Byte
            Dim FileName As String = MyPath & "USAmap.dat"
            Dim MaxStateNr As Byte
            Dim DataReader As System.IO.BinaryReader

            DataReader = New System.IO.BinaryReader(System.IO.File.Open(FileName, IO.FileMode.Open))

            ' Header layout: one count byte, then one 4-byte index record per map holding a state
            ' byte and a 24-bit file offset, high byte first. Example: bytes 1, 2, 3 give 65536 +
            ' 512 + 3 = 66051.
            NrMaps = DataReader.ReadByte()
            MaxStateNr = 0

            ReDim MapData(NrMaps - 1)

            ReDim PointerArr(NrMaps - 1)

            For i = 0 To CByte(NrMaps - 1)
                MapData(i).StateNr = DataReader.ReadByte()
                If MapData(i).StateNr > MaxStateNr Then MaxStateNr = MapData(i).StateNr
                d1 = DataReader.ReadByte()
                d2 = DataReader.ReadByte()
                d3 = DataReader.ReadByte()

                PointerArr(i) = CUInt((65536 * d1) + (256 * d2) + d3)
            Next

            ' Seeds for the running minimum and maximum. Each starts at the far end of its range
            ' so that the first real value replaces it; the maxima can start at 0 because decoded
            ' coordinates are never negative.
            MapArea.MinLat = 90
            MapArea.MaxLat = 0
            MapArea.MinLng = 180
            MapArea.MaxLng = 0.0

            For i = 0 To CByte(NrMaps - 1)

                ' Each outline record starts at its offset: a state byte (which replaces the one
                ' from the index), a parts byte, and a point count that BinaryReader reads as a
                ' little-endian UInt16. Four box triples and then the points follow.
                DataReader.BaseStream.Position = PointerArr(i)
                MapData(i).StateNr = DataReader.ReadByte()
                MapData(i).NrParts = DataReader.ReadByte()
                MapData(i).NrDataPts = DataReader.ReadUInt16()

                d1 = DataReader.ReadByte()
                d2 = DataReader.ReadByte()
                d3 = DataReader.ReadByte()

                ' A triple decodes as degrees + minutes/60 + seconds/3600. Example: 38, 30, 36
                ' gives 38 + 0.5 + 0.01 = 38.51. Each part is a byte, so the result is never
                ' negative.
                MapData(i).MinLat = CSng(d1 + (d2 / 60) + (d3 / 3600))
                If MapData(i).MinLat < MapArea.MinLat Then MapArea.MinLat = MapData(i).MinLat

                d1 = DataReader.ReadByte()
                d2 = DataReader.ReadByte()
                d3 = DataReader.ReadByte()

                MapData(i).MaxLat = CSng(d1 + (d2 / 60) + (d3 / 3600))
                If MapData(i).MaxLat > MapArea.MaxLat Then MapArea.MaxLat = MapData(i).MaxLat

                d1 = DataReader.ReadByte()
                d2 = DataReader.ReadByte()
                d3 = DataReader.ReadByte()

                MapData(i).MinLng = CSng(d1 + (d2 / 60) + (d3 / 3600))
                If MapData(i).MinLng < MapArea.MinLng Then MapArea.MinLng = MapData(i).MinLng

                d1 = DataReader.ReadByte()
                d2 = DataReader.ReadByte()
                d3 = DataReader.ReadByte()

                MapData(i).MaxLng = CSng(d1 + (d2 / 60) + (d3 / 3600))
                If MapData(i).MaxLng > MapArea.MaxLng Then MapArea.MaxLng = MapData(i).MaxLng

                NrDataPts = MapData(i).NrDataPts
                ' A point count of 0 gives ReDim (-1), an empty array, and the inner loop then
                ' does not run.
                ReDim MapData(i).DataPoints(NrDataPts - 1)

                ' Each point takes six bytes: a latitude triple and then a longitude triple.
                ' MapArea is widened by every point as well as by the stored boxes.
                For j As Integer = 0 To NrDataPts - 1

                    d1 = DataReader.ReadByte()
                    d2 = DataReader.ReadByte()
                    d3 = DataReader.ReadByte()

                    MapData(i).DataPoints(j).Lat = CSng(d1 + (d2 / 60) + (d3 / 3600))
                    If MapData(i).DataPoints(j).Lat < MapArea.MinLat Then MapArea.MinLat = MapData(i).DataPoints(j).Lat
                    If MapData(i).DataPoints(j).Lat > MapArea.MaxLat Then MapArea.MaxLat = MapData(i).DataPoints(j).Lat

                    d1 = DataReader.ReadByte()
                    d2 = DataReader.ReadByte()
                    d3 = DataReader.ReadByte()

                    MapData(i).DataPoints(j).Lng = CSng(d1 + (d2 / 60) + (d3 / 3600))
                    If MapData(i).DataPoints(j).Lng < MapArea.MinLng Then MapArea.MinLng = MapData(i).DataPoints(j).Lng
                    If MapData(i).DataPoints(j).Lng > MapArea.MaxLng Then MapArea.MaxLng = MapData(i).DataPoints(j).Lng

                Next
            Next

            DataReader.Close()

            ' Index order defines the state numbers returned by GetStateNr and ToState. The 48
            ' contiguous states come first, in name order, followed by DC, AK and HI at 48 to 50.
            ' Reordering this table renumbers every state.
            StateData(0).Abbrev = "AL" : StateData(0).StateName = "Alabama"
            StateData(1).Abbrev = "AZ" : StateData(1).StateName = "Arizona"
            StateData(2).Abbrev = "AR" : StateData(2).StateName = "Arkansas"
            StateData(3).Abbrev = "CA" : StateData(3).StateName = "California"
            StateData(4).Abbrev = "CO" : StateData(4).StateName = "Colorado"
            StateData(5).Abbrev = "CT" : StateData(5).StateName = "Connecticut"
            StateData(6).Abbrev = "DE" : StateData(6).StateName = "Delaware"
            StateData(7).Abbrev = "FL" : StateData(7).StateName = "Florida"
            StateData(8).Abbrev = "GA" : StateData(8).StateName = "Georgia"
            StateData(9).Abbrev = "ID" : StateData(9).StateName = "Idaho"
            StateData(10).Abbrev = "IL" : StateData(10).StateName = "Illinois"
            StateData(11).Abbrev = "IN" : StateData(11).StateName = "Indiana"
            StateData(12).Abbrev = "IA" : StateData(12).StateName = "Iowa"
            StateData(13).Abbrev = "KS" : StateData(13).StateName = "Kansas"
            StateData(14).Abbrev = "KY" : StateData(14).StateName = "Kentucky"
            StateData(15).Abbrev = "LA" : StateData(15).StateName = "Louisiana"
            StateData(16).Abbrev = "ME" : StateData(16).StateName = "Maine"
            StateData(17).Abbrev = "MD" : StateData(17).StateName = "Maryland"
            StateData(18).Abbrev = "MA" : StateData(18).StateName = "Massachusetts"
            StateData(19).Abbrev = "MI" : StateData(19).StateName = "Michigan"
            StateData(20).Abbrev = "MN" : StateData(20).StateName = "Minnesota"
            StateData(21).Abbrev = "MS" : StateData(21).StateName = "Mississippi"
            StateData(22).Abbrev = "MO" : StateData(22).StateName = "Missouri"
            StateData(23).Abbrev = "MT" : StateData(23).StateName = "Montana"
            StateData(24).Abbrev = "NE" : StateData(24).StateName = "Nebraska"
            StateData(25).Abbrev = "NV" : StateData(25).StateName = "Nevada"
            StateData(26).Abbrev = "NH" : StateData(26).StateName = "New Hampshire"
            StateData(27).Abbrev = "NJ" : StateData(27).StateName = "New Jersey"
            StateData(28).Abbrev = "NM" : StateData(28).StateName = "New Mexico"
            StateData(29).Abbrev = "NY" : StateData(29).StateName = "New York"
            StateData(30).Abbrev = "NC" : StateData(30).StateName = "North Carolina"
            StateData(31).Abbrev = "ND" : StateData(31).StateName = "North Dakota"
            StateData(32).Abbrev = "OH" : StateData(32).StateName = "Ohio"
            StateData(33).Abbrev = "OK" : StateData(33).StateName = "Oklahoma"
            StateData(34).Abbrev = "OR" : StateData(34).StateName = "Oregon"
            StateData(35).Abbrev = "PA" : StateData(35).StateName = "Pennsylvania"
            StateData(36).Abbrev = "RI" : StateData(36).StateName = "Rhode Island"
            StateData(37).Abbrev = "SC" : StateData(37).StateName = "South Carolina"
            StateData(38).Abbrev = "SD" : StateData(38).StateName = "South Dakota"
            StateData(39).Abbrev = "TN" : StateData(39).StateName = "Tennessee"
            StateData(40).Abbrev = "TX" : StateData(40).StateName = "Texas"
            StateData(41).Abbrev = "UT" : StateData(41).StateName = "Utah"
            StateData(42).Abbrev = "VT" : StateData(42).StateName = "Vermont"
            StateData(43).Abbrev = "VA" : StateData(43).StateName = "Virginia"
            StateData(44).Abbrev = "WA" : StateData(44).StateName = "Washington"
            StateData(45).Abbrev = "WV" : StateData(45).StateName = "West Virginia"
            StateData(46).Abbrev = "WI" : StateData(46).StateName = "Wisconsin"
            StateData(47).Abbrev = "WY" : StateData(47).StateName = "Wyoming"
            StateData(48).Abbrev = "DC" : StateData(48).StateName = "Dist of Columbia"
            StateData(49).Abbrev = "AK" : StateData(49).StateName = "Alaska"
            StateData(50).Abbrev = "HI" : StateData(50).StateName = "Hawaii"

            ' Map colours are reset to white on each load, so a reload clears any earlier
            ' colouring.
            For I = 0 To 50
                StateData(I).MapColor = Color.White
            Next
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new dataset from every SetupData field, including masks and colours, and overwrites
    ''' SetupFileName. The file is rewritten whole, so a setting not listed here is dropped from it.
    ''' Rows are keyed by name, so the order of the calls does not matter. A failure ends the
    ''' program.
    ''' </summary>
    Public Sub SaveSetupData()
        Try
            Dim ds As New System.Data.DataSet(MyName)
            Dim ErrMsg As String = ""

            ' The table must exist before the parameter calls, which need the SetupData table in
            ' ds.
            CreateSetupDataTable(ds, ErrMsg)

            SetSetupDataParameter("TemplateName", SetupData.TemplateName, ds)
            SetSetupDataParameter("LogFileType", SetupData.LogFileType, ds)
            SetSetupDataParameter("LogFileName", SetupData.LogFileName, ds)
            SetSetupDataParameter("LogTable", SetupData.LogTable, ds)

            SetSetupDataParameter("FrequencyField", SetupData.FrequencyField, ds)
            SetSetupDataParameter("FrequencyType", SetupData.FrequencyType, ds)

            SetSetupDataParameter("ModeField", SetupData.ModeField, ds)
            SetSetupDataParameter("CWmask", SetupData.Masks.CWmask, ds)
            SetSetupDataParameter("PhoneMask", SetupData.Masks.PhoneMask, ds)
            SetSetupDataParameter("RTTYmask", SetupData.Masks.RTTYmask, ds)
            SetSetupDataParameter("DigitalMask", SetupData.Masks.DigitalMask, ds)

            SetSetupDataParameter("EntityField", SetupData.EntityField, ds)

            SetSetupDataParameter("StateField", SetupData.StateField, ds)

            SetSetupDataParameter("NeededColor", SetupData.NeededColor, ds)
            SetSetupDataParameter("WorkedColor", SetupData.WorkedColor, ds)
            SetSetupDataParameter("ConfirmedColor", SetupData.ConfirmedColor, ds)

            SetSetupDataParameter("ConfirmedCardField1", SetupData.ConfirmedCardField1, ds)
            SetSetupDataParameter("ConfirmedCardMask1", SetupData.ConfirmedCardMask1, ds)
            SetSetupDataParameter("ConfirmedCardAndOr", SetupData.ConfirmedCardAndOr, ds)
            SetSetupDataParameter("ConfirmedCardField2", SetupData.ConfirmedCardField2, ds)
            SetSetupDataParameter("ConfirmedCardMask2", SetupData.ConfirmedCardMask2, ds)

            SetSetupDataParameter("ConfirmedDirectField1", SetupData.ConfirmedDirectField1, ds)
            SetSetupDataParameter("ConfirmedDirectMask1", SetupData.ConfirmedDirectMask1, ds)
            SetSetupDataParameter("ConfirmedDirectAndOr", SetupData.ConfirmedDirectAndOr, ds)
            SetSetupDataParameter("ConfirmedDirectField2", SetupData.ConfirmedDirectField2, ds)
            SetSetupDataParameter("ConfirmedDirectMask2", SetupData.ConfirmedDirectMask2, ds)

            SetSetupDataParameter("ConfirmedBureauField1", SetupData.ConfirmedBureauField1, ds)
            SetSetupDataParameter("ConfirmedBureauMask1", SetupData.ConfirmedBureauMask1, ds)
            SetSetupDataParameter("ConfirmedBureauAndOr", SetupData.ConfirmedBureauAndOr, ds)
            SetSetupDataParameter("ConfirmedBureauField2", SetupData.ConfirmedBureauField2, ds)
            SetSetupDataParameter("ConfirmedBureauMask2", SetupData.ConfirmedBureauMask2, ds)

            SetSetupDataParameter("ConfirmedElectronicField1", SetupData.ConfirmedElectronicField1, ds)
            SetSetupDataParameter("ConfirmedElectronicMask1", SetupData.ConfirmedElectronicMask1, ds)
            SetSetupDataParameter("ConfirmedElectronicAndOr", SetupData.ConfirmedElectronicAndOr, ds)
            SetSetupDataParameter("ConfirmedElectronicField2", SetupData.ConfirmedElectronicField2, ds)
            SetSetupDataParameter("ConfirmedElectronicMask2", SetupData.ConfirmedElectronicMask2, ds)

            SetSetupDataParameter("ConfirmedLOTWField1", SetupData.ConfirmedLOTWField1, ds)
            SetSetupDataParameter("ConfirmedLOTWMask1", SetupData.ConfirmedLOTWMask1, ds)
            SetSetupDataParameter("ConfirmedLOTWAndOr", SetupData.ConfirmedLOTWAndOr, ds)
            SetSetupDataParameter("ConfirmedLOTWField2", SetupData.ConfirmedLOTWField2, ds)
            SetSetupDataParameter("ConfirmedLOTWMask2", SetupData.ConfirmedLOTWMask2, ds)

            SetSetupDataParameter("ConfirmedeQSLField1", SetupData.ConfirmedeQSLField1, ds)
            SetSetupDataParameter("ConfirmedeQSLMask1", SetupData.ConfirmedeQSLMask1, ds)
            SetSetupDataParameter("ConfirmedeQSLAndOr", SetupData.ConfirmedeQSLAndOr, ds)
            SetSetupDataParameter("ConfirmedeQSLField2", SetupData.ConfirmedeQSLField2, ds)
            SetSetupDataParameter("ConfirmedeQSLMask2", SetupData.ConfirmedeQSLMask2, ds)

            SetSetupDataParameter("MainWindowColor", SetupData.MainWindowColor, ds)
            SetSetupDataParameter("ProgressBarColor", SetupData.ProgressBarColor, ds)
            SetSetupDataParameter("ButtonHighlightColor", SetupData.ButtonHighlightColor, ds)
            SetSetupDataParameter("WASmapColor", SetupData.WASmapColor, ds)
            SetSetupDataParameter("WASlistColor", SetupData.WASlistColor, ds)
            SetSetupDataParameter("DXCCchartColor", SetupData.DXCCchartColor, ds)
            SetSetupDataParameter("DXCClistColor", SetupData.DXCClistColor, ds)

            If Not SaveXMLdata(SetupFileName, ds, ErrMsg) Then Throw New ApplicationException(ErrMsg)
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub
End Module

' Reads ADIF log data. InitADIF loads the mode table from ADIFspec.xml into ADIF_Modes. ParseField
' turns one tag of the form <NAME:LEN[:TYPE]>value into a field name and a typed value.
' ADIF_CreateDataSet builds dsADIFlog, whose columns carry ADIF field names. The two
' ADIF_TranslateMode functions scan ADIF_Modes to map a specific mode to its broad group, so
' InitADIF must run before either of them. Option Compare Text makes the string comparisons,
' Select Case matches and Like patterns in this module case-insensitive.
Option Compare Text
Option Explicit On

Imports System.Data.OleDb

Public Module modADIF

    ''' <summary>
    ''' This is the shared log DataSet. ADIF_CreateDataSet replaces it each time it runs.
    ''' </summary>
    Public dsADIFlog As DataSet
    ''' <summary>
    ''' InitADIF fills this array in the row order of the Modes table, and that order decides which
    ''' pattern wins when several match. The array is Nothing until InitADIF has run.
    ''' </summary>
    Public ADIF_Modes() As strucADIFmode

    ''' <summary>
    ''' ModeName is used as a Like pattern. ModeType is the group code (CW, PH, RTTY or DIG) that
    ''' ADIF_TranslateModeEnum maps to enumMode.
    ''' </summary>
    Public Structure strucADIFmode
        Dim ModeName As String
        Dim ModeType As String
    End Structure

    Private Const INVALID_FIELD As String = "~invalid~"

    Public Function GetDataType(ByVal strField As Object) As String

        'use standard ADIF field names unless otherwise specified
        Select Case UCase(strField)
            Case "BAND" : Return "S"
            Case "DXCC" : Return "I"
            Case "EQSL_QSL_RCVD" : Return "S"
            Case "LOTW_QSL_RCVD" : Return "S"
            Case "MODE" : Return "S"
            Case "QSL_RCVD" : Return "S"
            Case "QSL_RCVD_VIA" : Return "S"
            Case "STATE" : Return "S"
            Case Else : Return "?"
        End Select

    End Function

    ''' <summary>
    ''' strField must begin with the opening character of one tag. Only the first LEN characters
    ''' after the header's &gt; become the value, so any trailing text, such as the next tag, is
    ''' ignored. For example, "&lt;BAND:3&gt;20m &lt;MODE:2&gt;CW" gives FieldName BAND and
    ''' FieldValue "20m" and returns True.
    ''' </summary>
    Public Function ParseField(ByVal strField As String, ByRef FieldName As String, ByRef FieldValue As Object) As Boolean

        Dim strFieldData As String
        Dim strFieldType As String
        Dim strFieldValue As String
        Dim intFieldLength As Integer
        Dim strTempType As String


        Try

            ' Copy string from OFF position to end of string
            strFieldData = Mid(strField, 2)

            'The line to the left of the > is the field name and length header
            Dim F() As String = Split(strFieldData, ">", 2)

            'Split the header into the Name and the Length
            Dim P() As String = Split(F(0), ":")

            'set the field name
            FieldName = UCase(P(0))

            'get the field type
            strTempType = GetDataType(FieldName)
            If (strTempType = INVALID_FIELD) Then Return False

            ' Val reads only the leading number, and Left returns all remaining text when LEN is
            ' longer than it. A tag with no colon, such as <EOR>, has no P(1). The resulting
            ' IndexOutOfRangeException is caught, and the function returns False.
            intFieldLength = CInt(Val(P(1)))
            strFieldValue = Left(F(1), intFieldLength)

            ' A third header part is the type indicator written in the file, and it overrides the
            ' default from GetDataType.
            If P.Length > 2 Then

                'field type is specified by this file
                strFieldType = UCase(P(2))

                Select Case strFieldType
                    Case "A" : strTempType = "S"
                    Case "B" : strTempType = "B"
                    ' For N, the value itself decides the type: "14.025" contains a dot and
                    ' becomes F, while "14" becomes I. Both are then converted with Val.
                    Case "N" : If InStr(strFieldValue, ".", CompareMethod.Text) = 0 Then strTempType = "I" Else strTempType = "F"
                    Case "D" : strTempType = "D"
                    Case "T" : strTempType = "T"
                    Case "S" : strTempType = "S"
                    Case "M" : strTempType = "S"
                    Case "L" : strTempType = "L"
                    Case Else : strTempType = "S"
                End Select

            Else

                'field type is not specified by this file, so use the one specified by the spec file
                strTempType = GetDataType(FieldName)

            End If

            ' A field that GetDataType does not know and that has no type indicator arrives here
            ' as ?. Case Else then returns False, with FieldName already set.
            Select Case strTempType

                Case "S"
                    FieldValue = strFieldValue
                Case "B"
                    FieldValue = IsTrue(strFieldValue)
                Case "I"
                    FieldValue = Val(strFieldValue)
                Case "F"
                    FieldValue = Val(strFieldValue)
                Case "D"
                    ' D values are in YYYYMMDD form. Characters 1–4, 5–6 and 7–8 are passed to
                    ' DateSerial as year, month and day, and DateSerial rolls out-of-range parts
                    ' over instead of failing.
                    FieldValue = DateSerial(CInt(Val(Mid(strFieldValue, 1, 4))), CInt(Val(Mid(strFieldValue, 5, 2))), CInt(Val(Mid(strFieldValue, 7, 2))))
                Case "T"
                    ' T values are in HHMMSS or HHMM form. For "0930", Mid(…,5,2) is empty, Val
                    ' gives 0, and the result is 09:30:00.
                    FieldValue = TimeSerial(CInt(Val(Mid(strFieldValue, 1, 2))), CInt(Val(Mid(strFieldValue, 3, 2))), CInt(Val(Mid(strFieldValue, 5, 2))))
                Case "L"
                    FieldValue = ParseLocation(strFieldValue)
                Case Else
                    Return False

            End Select

            Return True

        Catch ex As Exception
            ' A parse error clears both ByRef outputs, so the caller never keeps a partial name or
            ' value from the failed tag.
            FieldName = ""
            FieldValue = ""
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Converts a location such as "N040 30.000" into signed decimal degrees. The first character
    ''' is the hemisphere, characters 2–4 are the degrees, and the rest are minutes. For this input
    ''' the result is 40 + 30/60 = 40.5.
    ''' </summary>
    Private Function ParseLocation(ByVal strLoc As Object) As Single

        Dim strCardinalDir As String
        Dim strDegrees As String
        Dim strMinutes As String

        Dim fValue As Single

        strCardinalDir = ""

        'get cardinal direction indicator
        strCardinalDir = Mid(CStr(strLoc), 1, 1)

        'get the degrees
        strDegrees = Mid(CStr(strLoc), 2, 3)

        'get the minutes
        strMinutes = Mid(CStr(strLoc), 5)

        'compute the value (ignore seconds since that is too accurate)
        fValue = CSng(Val(strDegrees) + Val(strMinutes) / 60)

        ' Only S and W make the value negative, so "W074 30.000" gives -74.5. N, E or any other
        ' first letter leaves it positive.
        If strCardinalDir = "S" Or strCardinalDir = "W" Then
            fValue = -1 * fValue
        End If

        Return fValue

    End Function

    ''' <summary>
    ''' Builds a single table named Log. DXCC is Int32, FREQ is Single, and every other column is a
    ''' String.
    ''' </summary>
    Public Sub ADIF_CreateDataSet()

        ' Creates an ADO dataset to hold the ADIF contents

        Try

            Dim dtLog As New DataTable("Log")

            Dim dcBand As DataColumn
            dcBand = New DataColumn("BAND", System.Type.GetType("System.String"))
            dtLog.Columns.Add(dcBand)

            Dim dcDXCC As DataColumn
            dcDXCC = New DataColumn("DXCC", System.Type.GetType("System.Int32"))
            dtLog.Columns.Add(dcDXCC)

            Dim dcEQSL_QSL_RCVD As DataColumn
            dcEQSL_QSL_RCVD = New DataColumn("EQSL_QSL_RCVD", System.Type.GetType("System.String"))
            dtLog.Columns.Add(dcEQSL_QSL_RCVD)

            Dim dcFreq As DataColumn
            dcFreq = New DataColumn("FREQ", System.Type.GetType("System.Single"))
            dtLog.Columns.Add(dcFreq)

            Dim dcLOTW_QSL_RCVD As DataColumn
            dcLOTW_QSL_RCVD = New DataColumn("LOTW_QSL_RCVD", System.Type.GetType("System.String"))
            dtLog.Columns.Add(dcLOTW_QSL_RCVD)

            Dim dcMode As DataColumn
            dcMode = New DataColumn("MODE", System.Type.GetType("System.String"))
            dtLog.Columns.Add(dcMode)

            Dim dcQSL_RCVD As DataColumn
            dcQSL_RCVD = New DataColumn("QSL_RCVD", System.Type.GetType("System.String"))
            dtLog.Columns.Add(dcQSL_RCVD)

            Dim dcQSL_RCVD_VIA As DataColumn
            dcQSL_RCVD_VIA = New DataColumn("QSL_RCVD_VIA", System.Type.GetType("System.String"))
            dtLog.Columns.Add(dcQSL_RCVD_VIA)

            Dim dcState As DataColumn
            dcState = New DataColumn("STATE", System.Type.GetType("System.String"))
            dtLog.Columns.Add(dcState)

            ' dsADIFlog is replaced only after all columns have been added. A failure earlier in
            ' the Sub therefore leaves the previous DataSet assigned.
            dsADIFlog = New DataSet(MyName)
            dsADIFlog.Tables.Add(dtLog)

        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub

    ''' <summary>
    ''' Scans ADIF_Modes in order, and the first ModeName that matches wins. A broad pattern placed
    ''' earlier in the Modes table therefore hides more specific patterns after it. Returns ?? when
    ''' nothing matches.
    ''' </summary>
    Public Function ADIF_TranslateMode(ByVal strMode As String) As String

        'returns a mode type "CW", "PH", "RTTY", "DIG" given the specific
        'ADIF mode like "SSB, AM, DV16, OLIVIA32", etc...

        For intIndex As Integer = 0 To ADIF_Modes.Length - 1

            ' Like treats ModeName as a pattern in which *, ?, # and [ ] are wildcards. Under
            ' Option Compare Text it ignores case, so a pattern OLIVIA* would match olivia32.
            If strMode Like ADIF_Modes(intIndex).ModeName Then Return ADIF_Modes(intIndex).ModeType

        Next

        Return "??"

    End Function

    ''' <summary>
    ''' The first matching row alone decides the result. If that row's ModeType is not one of the
    ''' four codes, the function returns MODE_None without checking later rows.
    ''' </summary>
    Friend Function ADIF_TranslateModeEnum(ByVal strMode As String) As modAwardStatistics.enumMode

        'returns a mode type enumeration "CW", "PH", "RTTY", "DIG" given the specific
        'ADIF mode like "SSB, AM, DV16, OLIVIA32", etc...

        For intIndex As Integer = 0 To ADIF_Modes.Length - 1

            If strMode Like ADIF_Modes(intIndex).ModeName Then

                Select Case ADIF_Modes(intIndex).ModeType

                    Case "CW" : Return modAwardStatistics.enumMode.MODE_CW
                    Case "PH" : Return modAwardStatistics.enumMode.MODE_Phone
                    Case "RTTY" : Return modAwardStatistics.enumMode.MODE_RTTY
                    Case "DIG" : Return modAwardStatistics.enumMode.MODE_Digital
                    Case Else : Return modAwardStatistics.enumMode.MODE_None

                End Select

            End If

        Next

        Return modAwardStatistics.enumMode.MODE_None

    End Function

    ''' <summary>
    ''' Rebuilds ADIF_Modes from the Modes table of ADIFspec.xml in MyDataPath. It must run before
    ''' ADIF_TranslateMode or ADIF_TranslateModeEnum is called.
    ''' </summary>
    Public Sub InitADIF()

        ' Initialize and load ADIF information from an XML file

        Dim strErrorDesc As String

        Try

            strErrorDesc = ""

            Dim dsADIFSpec As DataSet
            dsADIFSpec = New DataSet

            ' LoadXMLdata reports failure through its return value and strErrorDesc. Throwing here
            ' sends that description into the Catch below.
            If Not LoadXMLdata(MyDataPath & "ADIFspec.xml", dsADIFSpec, Nothing, strErrorDesc) Then Throw New ApplicationException(strErrorDesc)

            Dim dtModes As DataTable
            dtModes = dsADIFSpec.Tables("Modes")

            Dim drModes() As DataRow
            drModes = dtModes.Select()

            ' The array is sized to the row count so its indexes match drModes one to one.
            ReDim ADIF_Modes(drModes.Length - 1)

            ' The loop counter is a UInt16, so converting the bound throws an OverflowException
            ' when the table has no rows (-1) or more than 65536 rows. The Catch then handles it
            ' like any other load failure.
            For intRow As UInt16 = 0 To CType(drModes.Length - 1, UInt16)

                ADIF_Modes(intRow).ModeName = drModes(intRow).Item("ModeName").ToString
                ADIF_Modes(intRow).ModeType = drModes(intRow).Item("ModeType").ToString

            Next

            drModes = Nothing
            dtModes = Nothing

            ' Only the spec DataSet is disposed, after the mode strings have been copied into
            ' ADIF_Modes.
            dsADIFSpec.Dispose()

        Catch ex As Exception
            ' A load failure is fatal. ADIF_Modes can be left empty or only partly filled, and
            ' control passes to AbortProgram and ExitProgram instead of returning an error to the
            ' caller.
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub

End Module

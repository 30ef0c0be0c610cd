' Reads a logbook into the LogData array, then tallies and draws worked/confirmed award progress
' by state and by entity. LoadLogData chooses LoadMDBlog, LoadXMLlog or LoadADIlog from
' SetupData.LogFileType. Each loader builds a DataSet whose log table is named by
' SetupData.LogTable and passes it to ProcessLog, which maps the configured columns onto LogData
' entries. DisplayLogData, which also runs every time SelectedMode is assigned, rebuilds the WAS
' and DXCC tallies from LogData and redraws the map, list and chart. Option Compare Text makes the
' `=` string comparisons and Select Case matches below case-insensitive, including column-name
' matching.
Option Compare Text
Option Explicit On
Option Strict On
#Region "Imports Statements"
Imports System.Math
Imports System.Management
Imports Microsoft
Imports Microsoft.Win32
#End Region

Partial Public Class frmAwardStatistics
   Inherits System.Windows.Forms.Form

#Region "Form-level Variables"
   ''' <summary>
   ''' Drawing surface for the state map. DrawMap uses it without creating it, so it must already
   ''' hold a Graphics before any map is drawn.
   ''' </summary>
   Private gMap As Graphics
   ''' <summary>
   ''' Backing field for SelectedMode. Writing it directly skips the button highlighting and the
   ''' redisplay that the property setter performs.
   ''' </summary>
   Private propSelectedMode As enumMode
#End Region

#Region "Form Properties"

   ''' <summary>
   ''' The setter gives the button for the chosen mode the configured highlight color and turns the
   ''' other four WhiteSmoke. A mode other than these five leaves all five grey. Every assignment
   ''' ends in a full recalculation and redraw, even when the value does not change.
   ''' </summary>
   Private Property SelectedMode As enumMode
      Get
         Return propSelectedMode
      End Get
      Set(value As enumMode)
         propSelectedMode = value
         If propSelectedMode = enumMode.MODE_Mixed Then
            btnMixed.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ButtonHighlightColor)))
         Else
            btnMixed.BackColor = System.Drawing.Color.WhiteSmoke
         End If
         If propSelectedMode = enumMode.MODE_CW Then
            btnCW.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ButtonHighlightColor)))
         Else
            btnCW.BackColor = System.Drawing.Color.WhiteSmoke
         End If
         If propSelectedMode = enumMode.MODE_Phone Then
            btnPhone.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ButtonHighlightColor)))
         Else
            btnPhone.BackColor = System.Drawing.Color.WhiteSmoke
         End If
         If propSelectedMode = enumMode.MODE_RTTY Then
            btnRTTY.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ButtonHighlightColor)))
         Else
            btnRTTY.BackColor = System.Drawing.Color.WhiteSmoke
         End If
         If propSelectedMode = enumMode.MODE_Digital Then
            btnDigital.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ButtonHighlightColor)))
         Else
            btnDigital.BackColor = System.Drawing.Color.WhiteSmoke
         End If
         DisplayLogData()
      End Set
   End Property

   ''' <summary>
   ''' The position is kept under a per-program key in the current user's registry hive, with "0,0"
   ''' passed as the default. The setter stores Point.ToString() text, and the getter hands the
   ''' stored text to LocationFromString.
   ''' </summary>
   Private Property WindowPosition As System.Drawing.Point
      Get
         Dim strRegWindowPosKey As String = "HKEY_CURRENT_USER\Software\GaldaRo\" & MyName
         Const strDefaultWindowPos As String = "0,0"
         Dim strBuff As String = ""
         GetRegistryKeyValue(strRegWindowPosKey, "WindowPosition", strBuff, strDefaultWindowPos, "")
         Return LocationFromString(strBuff)
      End Get
      Set(value As System.Drawing.Point)
         Dim strRegWindowPosKey As String = "HKEY_CURRENT_USER\Software\GaldaRo\" & MyName
         SetRegistryKeyValue(strRegWindowPosKey, "WindowPosition", value.ToString(), "")
      End Set
   End Property

#End Region

#Region "Form Methods"

   ''' <summary>
   ''' Looks only at the direct children of Pnl, matching names without regard to case. When no
   ''' child matches, it shows a message box, sets Lbl to Nothing and returns False. An exception is
   ''' logged without a message box and also returns False, with ErrMsg set to the exception text.
   ''' </summary>
   Private Function GetLabel(strName As String, ByRef Pnl As Control, ByRef Lbl As Control, Optional ByRef ErrMsg As String = "") As Boolean
      Try
         For Each ctl As Control In Pnl.Controls
            If ctl.Name = strName Then
               Lbl = ctl
               ErrMsg = ""
               Return True
            End If
         Next
         ErrMsg = "Panel '" & strName & "' not found."
         MsgBox(strName & vbCrLf & vbCrLf & ErrMsg, MsgBoxStyle.Exclamation, "GetPanel Error!")
         Lbl = Nothing
         Return False
      Catch ex As Exception
         ErrMsg = ex.Message
         LogException(ex, False)
         Lbl = Nothing
         Return False
      End Try
   End Function

   ''' <summary>
   ''' Works like GetLabel but always searches the direct children of pnlDXCCchartData. Controls
   ''' nested deeper than that are not found.
   ''' </summary>
   Private Function GetPanel(strName As String, ByRef Pnl As Control, Optional ByRef ErrMsg As String = "") As Boolean
      Try
         For Each ctl As Control In pnlDXCCchartData.Controls
            If ctl.Name = strName Then
               Pnl = ctl
               ErrMsg = ""
               Return True
            End If
         Next
         ErrMsg = "Panel '" & strName & "' not found."
         MsgBox(strName & vbCrLf & vbCrLf & ErrMsg, MsgBoxStyle.Exclamation, "GetPanel Error!")
         Pnl = Nothing
         Return False
      Catch ex As Exception
         ErrMsg = ex.Message
         LogException(ex, False)
         Pnl = Nothing
         Return False
      End Try
   End Function

   ''' <summary>
   ''' Parses ADIF text into a "Log" table and then passes it to ProcessLog. Any failure is logged
   ''' through LogException and returns False.
   ''' </summary>
   Private Function LoadADIlog(Optional ByRef ErrMsg As String = "") As Boolean
      Dim p, FieldLen As Integer
      Dim strADIlog As String
      Dim strField As String
      Dim Value As Object = Nothing
      Dim FieldName As String = ""
      Dim strArray() As String
      Dim Rec As Integer
      Dim strContent As String = ""
      Dim drow As DataRow = Nothing

      Try
         InitADIF()
         lblLoadProgressCaption.Text = "Please wait while the log data is loaded...."

         ' ProcessLog looks the table up by SetupData.LogTable, so the name must match the "Log"
         ' table this method fills.
         SetupData.LogTable = "Log"          'N.B., Just a kludge to set a default value.  The LOG table name variablw will be read by may routines and may need to come from a user-setup form, however, right now, all routines just use a constant name of "Log".

         If Not ReadTextFile(SetupData.LogFileName, strContent, ErrMsg) Then Throw New ApplicationException(ErrMsg)
         ' A file that does not start with a tag has a header. Only the text after the last <EOH>
         ' is kept as record data.
         If Strings.Left(strContent, 1) <> "<" Then
            p = InStr(UCase(strContent), "<EOH>")
            If p = 0 Then Throw New ApplicationException("Invalid ADIF file:  Does not start with '<' character, but goes not contain '<EOH>'.")
            strArray = Split(strContent, "<EOH>")
            strContent = strArray(strArray.Length - 1)
         End If

         Call ADIF_CreateDataSet()

         strArray = Split(strContent, "<EOR>")
         ' Filter keeps only the pieces that contain a tag. This drops the trailing text after the
         ' final <EOR>, so it does not become an empty row.
         strArray = Filter(strArray, "<")                      'N.B., Remove section at bom that contains no data fields.

         barLogProgress.Visible = True
         barLogProgress.Minimum = 0
         ' Clamped so an empty record list still gives a valid range of 0 to 0.
         barLogProgress.Maximum = Math.Max(strArray.Length - 1, 0)

         For Rec = 0 To strArray.Length - 1
            barLogProgress.Value = Rec
            pnlLoadProgress.Update()
            strADIlog = strArray(Rec)
            If strADIlog.Length > 0 Then
               drow = dsADIFlog.Tables("Log").NewRow
               ' Cuts the record into one tag at a time. Any text before the first "<" is
               ' discarded. Each field then runs up to just before the next "<", and the last
               ' field takes the rest. For example, "<CALL:4>W1AW <BAND:3>20M" yields
               ' "<CALL:4>W1AW " and then "<BAND:3>20M".
               Do Until strADIlog = ""
                  p = InStr(strADIlog, "<")
                  If p > 1 Then strADIlog = Mid(strADIlog, p)
                  FieldLen = InStr(2, strADIlog, "<") - 1
                  If FieldLen > 0 Then
                     strField = Strings.Left(strADIlog, FieldLen)
                     strADIlog = Mid(strADIlog, FieldLen + 1)
                  Else
                     strField = strADIlog
                     strADIlog = ""
                  End If
                  ' Only fields that ParseField accepts are stored, under the column name that
                  ' ParseField returns.
                  If ParseField(strField, FieldName, Value) Then drow(FieldName) = Value
               Loop
               dsADIFlog.Tables("Log").Rows.Add(drow)
            End If
         Next

         If Not ProcessLog(dsADIFlog, ErrMsg) Then Throw New ApplicationException(ErrMsg)

         Return True

      Catch Ex As Exception
         LogException(Ex, True)
         Return False
      End Try

   End Function

   ''' <summary>
   ''' Shows the progress panel while the chosen loader runs, then hides it. The loaders catch their
   ''' own errors, so the panel is hidden on success and on failure. An unknown file type returns
   ''' False with a message. An exception here ends the program.
   ''' </summary>
   Private Function LoadLogData(Optional ByRef ErrMsg As String = "") As Boolean
      Dim blnRetVal As Boolean = False
      Try
         barLogProgress.Visible = False
         pnlLoadProgress.Visible = True
         lblLoadProgressCaption.Text = "Please wait while the log data is loaded...."
         barLogProgress.Value = 0
         pnlLoadProgress.Update()
         Select Case SetupData.LogFileType
            Case "MDB"
               blnRetVal = LoadMDBlog(ErrMsg)
            Case "XML"
               blnRetVal = LoadXMLlog(ErrMsg)
            Case "ADI"
               blnRetVal = LoadADIlog(ErrMsg)
            Case Else
               ErrMsg = "Invalid log data file type!"
               blnRetVal = False
         End Select
         pnlLoadProgress.Visible = False
         Return blnRetVal

      Catch Ex As Exception
         LogException(Ex, True)
         AbortProgram = True
         ExitProgram(False)
         Return False
      End Try
   End Function

   ''' <summary>
   ''' Reads the whole log table from an Access database through OLE DB into a DataSet table named
   ''' by SetupData.LogTable, then passes it to ProcessLog.
   ''' </summary>
   Private Function LoadMDBlog(Optional ByRef ErrMsg As String = "") As Boolean
      Dim ADOcn As OleDb.OleDbConnection = Nothing
      Try
         ADOcn = New OleDb.OleDbConnection        'ADO database connection
         Dim dsMDB As New DataSet             'ADO DataSet "cache" 
         Dim SQLstring As String              'SQL query 
         Dim Adapter As OleDb.OleDbDataAdapter

         ' Create ADO connection and recordset objects.
         If Not My.Computer.FileSystem.FileExists(SetupData.LogFileName) Then Throw New ApplicationException("Database file not found!")
         ConnectMDB(SetupData.LogFileName, ADOcn)
         ' Removing "]" keeps the configured table name from closing the bracketed identifier
         ' early.
         SQLstring = "SELECT * FROM  [" & Replace(SetupData.LogTable, "]", "") & "]"
         Adapter = New OleDb.OleDbDataAdapter
         Adapter.SelectCommand = New OleDb.OleDbCommand(SQLstring, ADOcn)
         Adapter.Fill(dsMDB, SetupData.LogTable)

         ' The connection is closed before processing starts. If an error occurs before this
         ' point, the Catch block closes it instead.
         ADOcn.Close()
         ADOcn = Nothing
         If Not ProcessLog(dsMDB, ErrMsg) Then Throw New ApplicationException(ErrMsg)
         Return True

      Catch Ex As Exception
         If ADOcn IsNot Nothing Then ADOcn.Close()
         LogException(Ex, True)
         ErrMsg = Ex.Message
         Return False
      End Try

   End Function

   Private Function LoadXMLlog(Optional ByRef ErrMsg As String = "") As Boolean
      Try
         Dim dsXML As New DataSet

         ' The DataSet file holds the log in the table that SetupData.LogTable names, which is
         ' where ProcessLog looks for it.
         If Not LoadXMLdata(SetupData.LogFileName, dsXML, Nothing, ErrMsg) Then Throw New ApplicationException(ErrMsg)
         If Not ProcessLog(dsXML, ErrMsg) Then Throw New ApplicationException(ErrMsg)
         Return True

      Catch Ex As Exception
         LogException(Ex, True)
         ErrMsg = Ex.Message
         Return False
      End Try
   End Function

   ''' <summary>
   ''' Turns every row of the log table into one LogData entry: band, mode, entity, state and one
   ''' status per confirmation method. The first exception aborts the whole pass and returns False,
   ''' with its text in ErrMsg.
   ''' </summary>
   Private Function ProcessLog(ByRef dsLog As DataSet, Optional ByRef ErrMsg As String = "") As Boolean
      Dim dt As DataTable
      Dim drow As DataRow()
      Dim intCount, Rec, intFieldCount, Fld As Integer
      Dim strColName, strColValue As String
      Dim strConfirmedCardBuff1 As String = ""
      Dim strConfirmedCardBuff2 As String = ""
      Dim strConfirmedLOTWbuff1 As String = ""
      Dim strConfirmedLOTWbuff2 As String = ""
      Dim strConfirmedDirectBuff1 As String = ""
      Dim strConfirmedDirectBuff2 As String = ""
      Dim strConfirmedBureauBuff1 As String = ""
      Dim strConfirmedBureauBuff2 As String = ""
      Dim strConfirmedElectronicBuff1 As String = ""
      Dim strConfirmedElectronicBuff2 As String = ""
      Dim strConfirmedeQSLBuff1 As String = ""
      Dim strConfirmedeQSLBuff2 As String = ""

      Try
         drow = dsLog.Tables(SetupData.LogTable).Select()
         dt = dsLog.Tables(SetupData.LogTable)
         intCount = drow.Length
         lblLoadProgressCaption.Text = "Please wait while the log data is processed...."
         barLogProgress.Visible = True
         barLogProgress.Minimum = 0
         barLogProgress.Maximum = intCount

         ' LogData is rebuilt at the row count. An empty table gives an empty array and skips the
         ' loop.
         ReDim LogData(intCount - 1)
         For Rec = 0 To intCount - 1
            barLogProgress.Value = Rec
            pnlLoadProgress.Update()
            ClearLogEntry(LogData(Rec))
            intFieldCount = dt.Columns.Count
            ' Every column of the row is compared with each configured field name. Because all
            ' rows share the same columns, each buffer whose field exists is reassigned for every
            ' record, so values do not carry over from one record to the next. A field that is not
            ' configured, or that has no matching column, leaves its buffer empty.
            For Fld = 0 To intFieldCount - 1
               strColName = dt.Columns.Item(Fld).ToString
               strColValue = drow(Rec).Item(Fld).ToString
               If strColName = SetupData.FrequencyField Then LogData(Rec).Band = ToBand(strColValue, SetupData.FrequencyType)
               If strColName = SetupData.ModeField Then LogData(Rec).Mode = ToMode(strColValue)
               ' Val turns a non-numeric value into 0. A number outside the UShort range makes
               ' CUShort throw, which ends processing.
               If strColName = SetupData.EntityField Then LogData(Rec).Entity = CUShort(Val(strColValue))
               If strColName = SetupData.StateField Then LogData(Rec).State = ToState(strColValue)

               If (SetupData.ConfirmedCardField1 <> "") And (strColName = SetupData.ConfirmedCardField1) Then strConfirmedCardBuff1 = strColValue
               If (SetupData.ConfirmedCardField2 <> "") And (strColName = SetupData.ConfirmedCardField2) Then strConfirmedCardBuff2 = strColValue
               If (SetupData.ConfirmedDirectField1 <> "") And (strColName = SetupData.ConfirmedDirectField1) Then strConfirmedDirectBuff1 = strColValue
               If (SetupData.ConfirmedDirectField2 <> "") And (strColName = SetupData.ConfirmedDirectField2) Then strConfirmedDirectBuff2 = strColValue
               If (SetupData.ConfirmedBureauField1 <> "") And (strColName = SetupData.ConfirmedBureauField1) Then strConfirmedBureauBuff1 = strColValue
               If (SetupData.ConfirmedBureauField2 <> "") And (strColName = SetupData.ConfirmedBureauField2) Then strConfirmedBureauBuff2 = strColValue
               If (SetupData.ConfirmedElectronicField1 <> "") And (strColName = SetupData.ConfirmedElectronicField1) Then strConfirmedElectronicBuff1 = strColValue
               If (SetupData.ConfirmedElectronicField2 <> "") And (strColName = SetupData.ConfirmedElectronicField2) Then strConfirmedElectronicBuff2 = strColValue
               If (SetupData.ConfirmedLOTWField1 <> "") And (strColName = SetupData.ConfirmedLOTWField1) Then strConfirmedLOTWbuff1 = strColValue
               If (SetupData.ConfirmedLOTWField2 <> "") And (strColName = SetupData.ConfirmedLOTWField2) Then strConfirmedLOTWbuff2 = strColValue
               If (SetupData.ConfirmedeQSLField1 <> "") And (strColName = SetupData.ConfirmedeQSLField1) Then strConfirmedeQSLBuff1 = strColValue
               If (SetupData.ConfirmedeQSLField2 <> "") And (strColName = SetupData.ConfirmedeQSLField2) Then strConfirmedeQSLBuff2 = strColValue
            Next

            ' The six method statuses are set in this order, and the first one that reports
            ' failure stops processing with its message.
            If Not SetDirectStatus(strConfirmedDirectBuff1, strConfirmedDirectBuff2, LogData(Rec), ErrMsg) Then Throw New ApplicationException(ErrMsg)
            If Not SetBureauStatus(strConfirmedBureauBuff1, strConfirmedBureauBuff2, LogData(Rec), ErrMsg) Then Throw New ApplicationException(ErrMsg)
            If Not SetCardStatus(strConfirmedCardBuff1, strConfirmedCardBuff2, LogData(Rec), ErrMsg) Then Throw New ApplicationException(ErrMsg)
            If Not SetLOTWStatus(strConfirmedLOTWbuff1, strConfirmedLOTWbuff2, LogData(Rec), ErrMsg) Then Throw New ApplicationException(ErrMsg)
            If Not SeteQSLStatus(strConfirmedeQSLBuff1, strConfirmedeQSLBuff2, LogData(Rec), ErrMsg) Then Throw New ApplicationException(ErrMsg)
            If Not SetElectronicStatus(strConfirmedElectronicBuff1, strConfirmedElectronicBuff2, LogData(Rec), ErrMsg) Then Throw New ApplicationException(ErrMsg)

            ' Method slots Card to eQSL are filled by the six Set*Status calls above, so those calls
            ' must run first. The Any slot becomes Confirmed if any method confirmed, otherwise Worked,
            ' so every logged contact counts at least as worked.
            If ((LogData(Rec).Status(enumMethod.Direct) = enumStatus.STATUS_Confirmed) Or (LogData(Rec).Status(enumMethod.Bureau) = enumStatus.STATUS_Confirmed) Or (LogData(Rec).Status(enumMethod.Card) = enumStatus.STATUS_Confirmed) Or
               (LogData(Rec).Status(enumMethod.LOTW) = enumStatus.STATUS_Confirmed) Or (LogData(Rec).Status(enumMethod.eQSL) = enumStatus.STATUS_Confirmed) Or (LogData(Rec).Status(enumMethod.Electronic) = enumStatus.STATUS_Confirmed)) Then
               LogData(Rec).Status(enumMethod.Any) = enumStatus.STATUS_Confirmed
            Else
               LogData(Rec).Status(enumMethod.Any) = enumStatus.STATUS_Worked
            End If
         Next

         Return True

      Catch Ex As Exception
         ErrMsg = Ex.Message
         Return False
      End Try

   End Function

   ''' <summary>
   ''' Maps a longitude to a picMap pixel column inside a 10-pixel margin. MinLng lands at w+10 and
   ''' MaxLng at 10, so larger values plot further left. For example, with width 520 (w = 500), a
   ''' value halfway between the limits gives 10 + 500 - 250 = 260.
   ''' </summary>
   Private Function ScaleX(X As Single) As Integer
      Try
         Dim w As Integer

         w = picMap.Width - 20
         Return CInt(w + 10 - Int(w * (X - MapArea.MinLng) / (MapArea.MaxLng - MapArea.MinLng)))
      Catch ex As System.Exception
         LogException(ex, True)
         AbortProgram = True
         ExitProgram(False)
         Return 0
      End Try
   End Function

   ''' <summary>
   ''' Same mapping for latitude. MinLat lands at the bottom (h+10) and MaxLat at the top (10),
   ''' because the PictureBox origin is its upper-left corner. Any exception ends the program.
   ''' </summary>
   Private Function ScaleY(Y As Single) As Integer
      Try
         Dim h As Integer

         h = picMap.Height - 20
         Return CInt(h + 10 - Int(h * (Y - MapArea.MinLat) / (MapArea.MaxLat - MapArea.MinLat)))
      Catch ex As System.Exception
         LogException(ex, True)
         AbortProgram = True
         ExitProgram(False)
         Return 0
      End Try
   End Function

   ''' <summary>
   ''' GetChallengeCounts calls GetDXCCcounts with its own arguments, so the IncludeDeleted call
   ''' must come second. That way the DXCC plots that follow see the results for the current
   ''' settings.
   ''' </summary>
   Private Sub CalculateDXCC()
      GetChallengeCounts()
      GetDXCCcounts(IncludeDeleted, True)
   End Sub

   ''' <summary>
   ''' Builds WASstatus, which holds the best status per state, band and mode for the selected
   ''' confirmation methods.
   ''' </summary>
   Private Sub CalculateWAS()
      Try
         Dim Rec As Integer
         Dim BandBuff, BandOffset As enumBand
         Dim ModeBuff As enumMode
         Dim EntityBuff, ModeOffset As UShort
         Dim StateNr As Byte
         Dim Status As enumStatus

         'Zero WAS data...
         ReDim WASstatus(0 To 50, 0 To enumBand.BAND_All, 0 To enumMode.MODE_Digital)

         'Summarize by State
         For Rec = 0 To LogData.Length - 1
            BandBuff = LogData(Rec).Band
            ModeBuff = LogData(Rec).Mode
            EntityBuff = LogData(Rec).Entity
            StateNr = LogData(Rec).State
            ' MD and DC are collapsed into a single state slot.
            If StateNr = GetStateNr("DC") Then StateNr = GetStateNr("MD")  'MD and DC are treated as the same state.
            Status = enumStatus.STATUS_Needed
            ' Only records with a state (not NO_STATE), one of entities 291, 6 or 110, and a known
            ' band and mode are counted.
            If (StateNr <> NO_STATE) And (EntityBuff = 291 Or EntityBuff = 6 Or EntityBuff = 110) And (BandBuff <> enumBand.BAND_None) And (ModeBuff <> enumMode.MODE_None) Then
               'Assume enumStatus is set in ascending order from unkown to confirmed...
               For q As enumMethod = enumMethod.Any To enumMethod.eQSL
                  ' Status starts as Needed and rises to the highest status among the selected
                  ' methods. For example, a contact that is Worked under Any and Confirmed under
                  ' LOTW counts as Confirmed only if LOTW is selected.
                  If SelectedMethod(q) Then Status = CType(Math.Max(LogData(Rec).Status(q), Status), enumStatus)
               Next
               ' Each qualifying record raises four cells: its own band and mode, plus index
               ' BandOffset or ModeOffset in each dimension. Neither offset is assigned in this
               ' method, so both keep their default of zero. Math.Max means a later Worked record
               ' never lowers a cell that is already Confirmed.
               WASstatus(StateNr, BandOffset, ModeOffset) = CType(Math.Max(WASstatus(StateNr, BandOffset, ModeOffset), Status), enumStatus)
               WASstatus(StateNr, BandOffset, ModeBuff) = CType(Math.Max(WASstatus(StateNr, BandOffset, ModeBuff), Status), enumStatus)
               WASstatus(StateNr, BandBuff, ModeOffset) = CType(Math.Max(WASstatus(StateNr, BandBuff, ModeOffset), Status), enumStatus)
               WASstatus(StateNr, BandBuff, ModeBuff) = CType(Math.Max(WASstatus(StateNr, BandBuff, ModeBuff), Status), enumStatus)
            End If
         Next

      Catch ex As System.Exception
         LogException(ex, False)
         AbortProgram = True
         ExitProgram(False)
      End Try
   End Sub

   ''' <summary>
   ''' Recomputes the tallies from LogData and redraws every view. Each Calculate step must run
   ''' before its Plot step, and any exception ends the program.
   ''' </summary>
   Private Sub DisplayLogData()
      Try
         Refresh()
         CalculateWAS()
         PlotStates()
         CalculateDXCC()
         PlotDXCClist()
         PlotDXCCchart()
      Catch ex As System.Exception
         LogException(ex, False)
         AbortProgram = True
         ExitProgram(False)
      End Try
   End Sub

   ''' <summary>
   ''' Converts the stored points of map shape M to pixels with ScaleX and ScaleY, fills the
   ''' polygon, then outlines it in black. The outline is drawn after the fill so it stays visible.
   ''' </summary>
   Private Sub DrawMap(ByRef M As Short, StateFillColor As Color)
      Try
         Dim NrDataPts As Integer
         Dim i As Integer

         NrDataPts = MapData(M).NrDataPts
         Dim PlotPoint(0 To NrDataPts - 1) As Point
         For i = 0 To NrDataPts - 1
            'NOTE:  Smaller latitude = further south.  So X value remains the same, but Y value must be subtracted from the ScaleY(0) line because in a PictureBox control, the origin is the upper left corner of the control.
            PlotPoint(i).X = ScaleX(MapData(M).DataPoints(i).Lng)
            PlotPoint(i).Y = ScaleY(MapData(M).DataPoints(i).Lat)
         Next
         Dim drawBrush As System.Drawing.SolidBrush
         drawBrush = New System.Drawing.SolidBrush(StateFillColor)
         gMap.FillPolygon(drawBrush, PlotPoint)
         gMap.DrawPolygon(System.Drawing.Pens.Black, PlotPoint)
         drawBrush.Dispose()

      Catch ex As System.Exception
         LogException(ex, False)
         AbortProgram = True
         ExitProgram(False)
      End Try
   End Sub

   ''' <summary>
   ''' Each color setting is read as a number with Val and used as a packed ARGB value.
   ''' </summary>
   Private Sub FormatDisplay()
      Me.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.MainWindowColor)))
      barLogProgress.ForeColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ProgressBarColor)))
      pageWASmap.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WASmapColor)))
      pageWASlist.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WASlistColor)))
      pageDXCCchart.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.DXCCchartColor)))
      pageDXCClist.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.DXCClistColor)))
   End Sub

   ''' <summary>
   ''' The totals are taken with deleted entities excluded. The loop sums the Mixed-mode counts in
   ''' index 0 of the first dimension over each band from BAND_160m to BAND_10m in enum order.
   ''' </summary>
   Private Sub GetChallengeCounts()
      Try
         'This routine calculates the totals for all entities and all bands.  This is a global value that is not  dependant on DXCCmode or DXCCband.  All these variables should be set to "Any" before calling this routine.
         GetDXCCcounts(False, False)
         ChallengeConfirmed = 0
         ChallengeWorked = 0
         ' The sum runs per band, so one entity worked on three bands adds 3.
         For Band As enumBand = enumBand.BAND_160m To enumBand.BAND_10m
            ChallengeWorked += DXCCcounts(0, Band, enumMode.MODE_Mixed, enumStatus.STATUS_Worked)
            ChallengeConfirmed += DXCCcounts(0, Band, enumMode.MODE_Mixed, enumStatus.STATUS_Confirmed)
         Next
      Catch Ex As Exception
         LogException(Ex, True)
         AbortProgram = True
         ExitProgram(False)
      End Try
   End Sub

#End Region

End Class

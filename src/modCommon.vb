' Shared helpers for a Windows Forms program. InitializeProgramInfo fills the My* fields from
' assembly attributes, application settings and the executable's date. LogException later reads
' MyName, MyVersion, MyReleaseDate and MyDataPath, so initialisation must run first. The other
' routines are independent helpers: number bases and duration strings, registry and settings
' access, text, XML and web transfers, Win32 process and window queries, and form placement and
' delays. Most I/O helpers return False and set a ByRef ErrMsg rather than throwing. Option
' Compare Text makes =, Like and Select Case string comparisons here ignore case.
Option Compare Text
Option Explicit On
Option Infer On
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO
Imports Microsoft.Win32
Imports System.Net

Module modCommon

#Region " Program Information "

	''' <summary>
	''' Set by InitializeProgramInfo from GetProgramVersion; LogException puts it in every log
	''' header.
	''' </summary>
	Friend MyVersion As String = ""
	Friend MyFullName As String = ""
	Friend MyName As String = ""
	Friend MyPath As String = ""
	''' <summary>
	''' Per-user folder ApplicationData\&lt;Trademark attribute&gt;\&lt;assembly name&gt;\, ending
	''' in a backslash so file names can be appended directly; LogException writes its log here.
	''' </summary>
	Friend MyDataPath As String = ""
	Friend MyCommonDataPath As String = ""
	Friend MyReleaseDate As String = ""
	Friend MyCopyright As String = ""

	Friend MyDescription As String = ""
	Friend MyProductName As String = ""
	Friend MyTitle As String = ""

	Friend MyCompany As String = ""
	''' <summary>
	''' Holds one to three lines after InitializeCompanyInformation, and element 0 may be an empty
	''' string.
	''' </summary>
	Friend MyAddress() As String = {""}
	Friend MyAuthor As String = ""
	Friend MyWeb As String = ""
	Friend MyPhone As String = ""

	''' <summary>
	''' Read on each access, so it follows the current thread's culture, e.g. "," where decimals are
	''' written with a comma.
	''' </summary>
	Friend ReadOnly Property DecimalSeparator() As String
		Get
			Return Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
		End Get
	End Property

	''' <summary>
	''' Each value is read in its own Try, so a missing or unreadable setting blanks only that field
	''' instead of stopping the rest.
	''' </summary>
	Private Sub InitializeCompanyInformation()
		Dim Address1 As String, Address2 As String, Address3 As String

		' Get the company name from the assembly.
		Try
			MyCompany = My.Application.Info.CompanyName
		Catch ex As Exception
			MyCompany = ""
		End Try

		' Get the author from the application settings.
		Try
			' My.Settings.Item throws for a name not defined in the settings, and the Catch turns
			' that into an empty string.
			MyAuthor = My.Settings.Item("Author")
		Catch ex As Exception
			MyAuthor = ""
		End Try

		' Get the phone from the application settings.
		Try
			MyPhone = My.Settings.Item("Phone")
		Catch ex As Exception
			MyPhone = ""
		End Try

		' Get the web site from the application settings.
		Try
			MyWeb = My.Settings.Item("WebSite")
		Catch ex As Exception
			MyWeb = ""
		End Try

		' Get the company address from the application settings.
		Try
			Address1 = My.Settings.Item("Address1")
		Catch ex As Exception
			Address1 = ""
		End Try
		Try
			Address2 = My.Settings.Item("Address2")
		Catch ex As Exception
			Address2 = ""
		End Try
		Try
			Address3 = My.Settings.Item("Address3")
		Catch ex As Exception
			Address3 = ""
		End Try

		' Copy the addresses.
		ReDim MyAddress(0)
		' Address1 is always kept, even when empty. Address2 is added only when non-empty, and
		' Address3 only after Address2 was added, so "A", "" and "C" give just {"A"}.
		MyAddress(0) = Address1

		If Address2 <> "" Then
			ReDim Preserve MyAddress(1)
			MyAddress(1) = My.Settings.Item("Address2")

			If Address3 <> "" Then
				ReDim Preserve MyAddress(2)
				MyAddress(2) = My.Settings.Item("Address3")
			End If
		End If
	End Sub

	Private Sub InitializeProgramCopyright()
		Dim r_Value As String = ""
		' Read first because it supplies both the fallback year and the fallback release date.
		Dim ModifiedDate As Date = FileDateTime(Application.ExecutablePath)

		' Get the copyright from the assembly.
		r_Value = My.Application.Info.Copyright

		' Was any copyright information found in the assembly?
		If r_Value = "" Then
			' No - use defaults.
			' Use year from the file's last modified date when no copyright found.
			MyCopyright = "Copyright " & Format(ModifiedDate, "yyyy")
		ElseIf r_Value Like "Copyright*####*" Then
			MyCopyright = r_Value
		ElseIf r_Value Like "####*" Then
			' Text that starts with four digits is cut to just those four characters.
			MyCopyright = Left(r_Value, 4)
		Else
			MyCopyright = "Copyright " & Format(ModifiedDate, "yyyy")
		End If

		' Check if the copyright has the release date.
		If r_Value Like "*(*)" Then
			Dim i As Integer = InStr(r_Value, "(", CompareMethod.Text)

			' Get the copyright by itself.
			MyCopyright = Trim(Left(r_Value, i - 1))

			' Get the release date.
			Dim ReleaseDateStr As String = Mid(r_Value, i + 1)
			' Drops the closing parenthesis, which the Like pattern guarantees is the last
			' character.
			ReleaseDateStr = Left(ReleaseDateStr, Len(ReleaseDateStr) - 1)

			If IsDate(ReleaseDateStr) Then
				' A parsable date is rewritten as full month name, two-digit day and four-digit
				' year; otherwise the executable's modified date is used in the same format.
				MyReleaseDate = Format(CDate(ReleaseDateStr), "MMMM dd, yyyy")
			Else
				MyReleaseDate = Format(ModifiedDate, "MMMM dd, yyyy")
			End If
		End If
	End Sub

	Private Sub InitializeProgramName()
		' Get the name of the program.
		MyName = My.Application.Info.AssemblyName
		MyFullName = Application.ExecutablePath
		' Paths in this method end in a backslash so callers join file names by plain
		' concatenation.
		MyPath = My.Application.Info.DirectoryPath & "\"
		MyDataPath = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & My.Application.Info.Trademark & "\" & MyName & "\"
		MyCommonDataPath = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\" & My.Application.Info.Trademark & "\" & MyName & "\"
		MyDescription = My.Application.Info.Description
		MyProductName = My.Application.Info.ProductName
		MyTitle = My.Application.Info.Title
	End Sub

#End Region

#Region " Enumerations "

	' Position on Monitor.
	Friend Enum enumPosition As Byte
		''' <summary>
		''' Numbered row by row from the top and left to right, so value = 3 * row + column counting
		''' from 0; bottom right is 3 * 2 + 2 = 8.
		''' </summary>
		POSITION_TOP_LEFT = 0
		POSITION_TOP_CENTER = 1
		POSITION_TOP_RIGHT = 2
		POSITION_CENTER_LEFT = 3
		POSITION_CENTER = 4
		POSITION_CENTER_RIGHT = 5
		POSITION_BOTTOM_LEFT = 6
		POSITION_BOTTOM_CENTER = 7
		POSITION_BOTTOM_RIGHT = 8
	End Enum

	' Return codes from the "CanOpenFile" function.
	Friend Enum enumCanOpenFileReturnCodes As Byte
		''' <summary>
		''' NoError means FindExecutable found an associated program; NoDefault means the file
		''' exists but has none.
		''' </summary>
		NoError = 0
		NotFound = 1
		NoDefault = 2
		UnknownError = 3
	End Enum

#End Region

#Region " Constants for SetWindowPos API function "

	''' <summary>
	''' Message codes for the dwMessage argument of SHAppBarMessage, declared below.
	''' </summary>
	Friend Const ABM_NEW As Short = &H0
	Friend Const ABM_REMOVE As Short = &H1
	Friend Const ABM_QUERYPOS As Short = &H2
	Friend Const ABM_SETPOS As Short = &H3
	Friend Const ABM_GETSTATE As Short = &H4
	Friend Const ABM_GETTASKBARPOS As Short = &H5
	Friend Const ABM_ACTIVATE As Short = &H6
	Friend Const ABM_GETAUTOHIDEBAR As Short = &H7
	Friend Const ABM_SETAUTOHIDEBAR As Short = &H8
	Friend Const ABM_WINDOWPOSCHANGED As Short = &H9

	''' <summary>
	''' Taskbar state bits as reported by ABM_GETSTATE; ABS_BOTH is the two bits combined.
	''' </summary>
	Friend Const ABS_AUTOHIDE As Short = &H1
	Friend Const ABS_ALWAYSONTOP As Short = &H2
	Friend Const ABS_BOTH As Short = &H3

	Friend Const SWP_ASYNCWINDOWPOS As Integer = &H4000
	Friend Const SWP_NOACTIVATE As Integer = &H10
	Friend Const SWP_NOMOVE As Integer = &H2
	Friend Const SWP_NOSIZE As Integer = &H1

	''' <summary>
	''' SWP_NOMOVE Or SWP_NOSIZE is &amp;H3, so SetWindowPos with FLAGS ignores X, Y, cx and cy and
	''' only changes the z-order, e.g. with HWND_TOPMOST.
	''' </summary>
	Friend Const FLAGS As Integer = SWP_NOMOVE Or SWP_NOSIZE
	Friend Const HWND_TOPMOST As Integer = -1
	Friend Const HWND_NOTOPMOST As Integer = -2

#End Region

#Region " Color Constants "

	''' <summary>
	''' Colour values in the classic Visual Basic layout, with red in the low byte and blue in the
	''' high byte; ColorTranslator.FromOle converts them without swapping the two.
	''' </summary>
	Friend Const vbPaleGray As Integer = &HE0E0E0
	Friend Const vbLightGray As Integer = &HC0C0C0
	Friend Const vbDarkGray As Integer = &H808080

	Friend Const vbPaleRed As Integer = &HC0C0FF
	Friend Const vbLightRed As Integer = &H8080FF

	Friend Const vbPaleYellow As Integer = &HC0FFFF
	Friend Const vbLightYellow As Integer = &H80FFFF

	Friend Const vbPaleGreen As Integer = &HC0FFC0
	Friend Const vbLightGreen As Integer = &H80FF80

	Friend Const vbPaleCyan As Integer = &HFFFFC0
	Friend Const vbLightCyan As Integer = &HFFFF80

	Friend Const vbPaleBlue As Integer = &HFFC0C0
	Friend Const vbLightBlue As Integer = &HFF8080

	Friend Const vbPaleMagenta As Integer = &HFFC0FF
	Friend Const vbLightMagenta As Integer = &HFF80FF

#End Region

#Region " Window State Constants "

	' Window States.
	Friend Const vbWindowNormal As Short = 0
	Friend Const vbWindowMinimized As Short = 1
	Friend Const vbWindowMaximized As Short = 2

	' Window Locations.
	Friend Const vbWindowCenter As Short = 0
	''' <summary>
	''' These location codes put center at 0 and do not follow the enumPosition numbering, so the
	''' two sets must not be mixed.
	''' </summary>
	Friend Const vbWindowTopLeft As Short = 1
	Friend Const vbWindowTopCenter As Short = 2
	Friend Const vbWindowTopRight As Short = 3
	Friend Const vbWindowLeftCenter As Short = 4
	Friend Const vbWindowRightCenter As Short = 5
	Friend Const vbWindowBottomLeft As Short = 6
	Friend Const vbWindowBottomCenter As Short = 7
	Friend Const vbWindowBottomRight As Short = 8

#End Region

#Region " Mouse Pointers "

	Friend Const MOUSE_POINTER_DEFAULT As Short = 0
	Friend Const MOUSE_POINTER_ARROW As Short = 1
	Friend Const MOUSE_POINTER_CROSSHAIR As Short = 2
	Friend Const MOUSE_POINTER_IBEAM As Short = 3
	Friend Const MOUSE_POINTER_ICON_POINTER As Short = 4
	Friend Const MOUSE_POINTER_SIZE_POINTER As Short = 5
	Friend Const MOUSE_POINTER_SIZE_NE_SW As Short = 6
	Friend Const MOUSE_POINTER_SIZE_N_S As Short = 7
	Friend Const MOUSE_POINTER_SIZE_NW_SE As Short = 8
	Friend Const MOUSE_POINTER_SIZE_W_E As Short = 9
	Friend Const MOUSE_POINTER_UP_ARROW As Short = 10
	Friend Const MOUSE_POINTER_HOURGLASS As Short = 11
	Friend Const MOUSE_POINTER_NO_DROP As Short = 12

#End Region

#Region " API Declarations "

	''' <summary>
	''' Passed by reference to SHAppBarMessage; fields follow the Win32 order with RECT embedded,
	''' and cbSize must hold the structure's size before the call.
	''' </summary>
	Friend Structure APPBARDATA
		Dim cbSize As Integer
		Dim hwnd As Integer
		Dim uCallbackMessage As Integer 'uint
		Dim uEdge As Integer 'uint
		Dim rc As RECT
		Dim lParam As Integer
	End Structure

	''' <summary>
	''' Right and Bottom are edge coordinates, not width and height.
	''' </summary>
	Friend Structure RECT
		Dim Left As Integer
		Dim Top As Integer
		Dim Right As Integer
		Dim Bottom As Integer
	End Structure

	''' <summary>
	''' Declarations aliased to the A entry points use ANSI strings. FindExecutable writes into
	''' lpResult, so that StringBuilder needs its capacity before the call.
	''' </summary>
	Declare Function FindExecutable Lib "shell32.dll" Alias "FindExecutableA" (ByVal lpFile As String, ByVal lpDirectory As String, ByVal lpResult As System.Text.StringBuilder) As Integer
	Declare Function GetForegroundWindow Lib "user32.dll" () As Integer
	Declare Function GetNTuserName Lib "advapi32.dll" Alias "GetUserNameA" (ByVal lpBuffer As String, ByRef nSize As Integer) As Integer
	Declare Function GetTopWindow Lib "user32.dll" (ByVal hwnd As Integer) As Integer
	Declare Function GetWindowText Lib "user32.dll" Alias "GetWindowTextA" (ByVal hwnd As Integer, ByVal lpString As String, ByVal nMaxCount As Integer) As Integer
	Declare Function GetWindowTextLength Lib "user32.dll" Alias "GetWindowTextLengthA" (ByVal hwnd As Integer) As Integer
	Declare Function SHAppBarMessage Lib "shell32.dll" (ByVal dwMessage As Integer, ByRef pData As APPBARDATA) As Integer
	Declare Function GetFocus Lib "user32.dll" () As Integer
	Declare Function SetFocusAPI Lib "user32.dll" Alias "SetFocus" (ByVal hwnd As Integer) As Integer
	Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
	''' <summary>
	''' Blocks the calling thread; on the UI thread nothing repaints until it returns.
	''' </summary>
	Declare Sub Sleep Lib "Kernel32" (ByVal dwMilliseconds As Integer)

#End Region

#Region " Shared Variables "

	''' <summary>
	''' Captured once, when the module is first used.
	''' </summary>
	Friend MyProcess As Process = Process.GetCurrentProcess
	''' <summary>
	''' Inside CancelUnload the ByRef parameter of the same name hides this field, so that function
	''' uses the caller's argument.
	''' </summary>
	Friend AbortProgram As Boolean = False
	''' <summary>
	''' ExitProgram sets this to True before it closes any form.
	''' </summary>
	Friend ExitInProgress As Boolean = False

#End Region

#Region " Functions "

	''' <summary>
	''' Adds a string column with the given null rule and default value. Returns False with ErrMsg
	''' set on failure.
	''' </summary>
	Friend Function AddDataColumn(ByRef t As DataTable, ByVal ColumnName As String, ByVal AllowDBNull As Boolean, ByVal DefaultValue As String, Optional ByRef ErrMsg As String = "") As Boolean
		Try
			' Columns.Add throws for a name already in the table, and the Catch turns that into
			' False.
			Dim c As DataColumn = t.Columns.Add(ColumnName, GetType(String))

			c.AllowDBNull = AllowDBNull
			c.DefaultValue = DefaultValue
			ErrMsg = ""
			Return True
		Catch ex As Exception
			ErrMsg = ex.Message
			Return False
		End Try
	End Function

	Friend Function AppData() As String
		Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
	End Function

	Friend Function AppHasFocus() As Boolean
		' GetFocus only sees windows on the calling thread's message queue, so it returns 0
		' whenever focus is in another program; call it from the UI thread.
		Return (GetFocus() <> 0)
	End Function

	''' <summary>
	''' Returns True, meaning stay open, only when AbortProgram is True and the user answers No;
	''' with AbortProgram False no prompt appears.
	''' </summary>
	Friend Function CancelUnload(ByRef AbortProgram As Boolean) As Boolean
		CancelUnload = False

		If AbortProgram Then
			CancelUnload = (MsgBox("Are you sure you want to exit the program?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Confirm Exit") = MsgBoxResult.No)
		End If
	End Function

	Friend Function CanOpenFile(ByVal strFile As String) As enumCanOpenFileReturnCodes
		Try
			If File.Exists(strFile) Then
				Dim strDefault As String = Nothing
				' Buffer that FindExecutable fills with the associated program's path; only the
				' return code is used.
				Dim strResult As New Text.StringBuilder(255)
				Dim ReturnCode As New IntPtr

				ReturnCode = FindExecutable(strFile, strDefault, strResult)

				' FindExecutable returns a value above 32 on success and an error code of 32 or
				' less otherwise; this test treats values under 32 as no association.
				If ReturnCode.ToInt32 < 32 Then
					Return enumCanOpenFileReturnCodes.NoDefault
				Else
					Return enumCanOpenFileReturnCodes.NoError
				End If
			Else
				Return enumCanOpenFileReturnCodes.NotFound
			End If
		Catch ex As Exception
			Return enumCanOpenFileReturnCodes.UnknownError
		End Try
	End Function

	''' <summary>
	''' GetProcessesByName returns an empty array when nothing matches. Reading element 0 then
	''' throws and the Catch returns False, so True means at least one process has that name.
	''' </summary>
	Friend Function CheckForProcess(ByVal ProcessName As String) As Boolean
		Dim Processes() As Process

		Try
			Processes = Process.GetProcessesByName(ProcessName)

			Return (Not IsNothing(Processes(0)))
		Catch ex As Exception
			Return False
		End Try
	End Function

	Friend Sub DisplayDocument(ByVal strFileName As String, ByVal strDescription As String)
		' Checked first, so the shell is only asked to open a file that exists and has an
		' associated program.
		Dim Code As enumCanOpenFileReturnCodes = CanOpenFile(strFileName)
		Dim ErrStr As String = ""

		If Code = enumCanOpenFileReturnCodes.NoError Then
			Process.Start(strFileName)
		Else
			Select Case Code
				Case enumCanOpenFileReturnCodes.NoDefault
					ErrStr = "You must have Adobe Acrobat Reader or similar program installed in order to view the " & strDescription & "!"
				Case enumCanOpenFileReturnCodes.NotFound
					ErrStr = "Cannot find the " & strDescription & "!"
				Case enumCanOpenFileReturnCodes.UnknownError
					ErrStr = "An unknown error occurred while tryin to view the " & strDescription & "!"
			End Select

			MsgBox(ErrStr, MsgBoxStyle.Exclamation, "Error Viewing the " & strDescription)
		End If
	End Sub

	''' <summary>
	''' Fix truncates toward zero, so the fraction keeps the sign of X: 2.75 gives 0.75 and -2.75
	''' gives -0.75.
	''' </summary>
	Friend Function Frac(ByVal X As Single) As Single
		Frac = (X - Fix(X))
	End Function

	Friend Function Frac(ByVal X As Double) As Double
		Frac = (X - Fix(X))
	End Function

	''' <summary>
	''' Returns the decimal value as text, e.g. "1F" in base 16 gives "31". It returns "-1" for a
	''' base outside 2..36, for a digit not below N or a character that is no digit, or for empty input.
	''' </summary>
	Friend Function FromBaseN(ByVal BaseN As String, ByVal N As Short) As String
		Dim value As Integer
		Dim remaining As String
		Dim digit As Short
		Dim result As String = CStr(-1)
		Dim can_convert As Boolean = False
		Dim current_char As String

		If (N < 2) Or (N > 36) Then
			result = CStr(-1)
		Else
			remaining = BaseN
			value = 0
			can_convert = True

			' Digits are read left to right, and the running value is multiplied by N before each
			' digit is added; "1F" in base 16 gives 1, then 16 * 1 + 15 = 31.
			Do While (Len(remaining) > 0) And can_convert
				current_char = Left$(remaining, 1)
				Select Case current_char
					' Option Compare Text makes these ranges ignore case, so lower-case letters
					' reach the letter branch and UCase gives them the same values as capitals.
					Case "0" To "9"
						digit = Val(current_char)
					Case "A" To "Z"
						digit = Asc(UCase(current_char)) - Asc("A") + 10
					Case Else
						' Any other character, such as '-', '.' or a space, becomes N so the check
						' below rejects it.
						digit = N
				End Select

				' Each digit must be below N, so '2' is refused in base 2; a refusal discards the
				' partial value and leaves "-1".
				If digit > N - 1 Then
					result = CStr(-1)
					can_convert = False
				Else
					value = N * value + digit
					remaining = Mid$(remaining, 2)
					' Str$ puts a leading space before non-negative numbers, which Trim$ removes.
					result = Trim$(Str$(value))
				End If
			Loop
		End If

		Return result
	End Function

	''' <summary>
	''' Reserves one extra character for the terminating null, lets GetWindowText fill the buffer,
	''' then cuts it back to the title length. A title "Notepad" gets an 8-character buffer cut to
	''' 7, and with no foreground window the result is an empty string.
	''' </summary>
	Friend Function GetActiveWindowTitleText() As String
		Dim i As Integer
		Dim strTemp As String = ""

		' Get the ID of the currently open window.
		Dim lActiveWindow As Integer = GetForegroundWindow

		' Get the length of the window's title text.
		Dim iBufferLen As Integer = GetWindowTextLength(lActiveWindow) + 1

		' Set the buffer (string to accept result) to a blank containing enough characters.
		strTemp = Space(iBufferLen)

		' Get the window's title and place it in the buffer string.
		i = GetWindowText(lActiveWindow, strTemp, iBufferLen)

		' Trim off null characters.
		strTemp = Left$(strTemp, iBufferLen - 1)

		' Return a string containing the text of the active window.
		Return strTemp
	End Function

	''' <summary>
	''' Downloads base URL + "/" + FileName to FilePath + "\" + FileName, adding the separators only
	''' when missing. An existing destination file is deleted first, but only when Overwrite is
	''' True.
	''' </summary>
	Friend Function GetFileFromInternet(ByVal DataURL As String, ByVal FileName As String, ByVal FilePath As String, Optional ByVal Overwrite As Boolean = False, Optional ByRef ErrMsg As String = "") As Boolean
		Try
			If Right$(FilePath, 1) <> "\" Then FilePath = FilePath & "\"
			Dim FilePathName As String = FilePath & FileName

			If Right$(DataURL, 1) <> "/" Then DataURL = DataURL & "/"
			Dim DataFile As String = DataURL & FileName

			If File.Exists(FilePathName) Then
				If Overwrite Then
					File.Delete(FilePathName)
				Else
					' This is not a WebException, so it passes the Catch below and reaches the
					' caller without setting ErrMsg; errors from File.Delete do the same.
					Throw New ApplicationException("Destination file already exists.")
				End If
			End If

			' Lets pending window messages run once before DownloadFile blocks until the transfer
			' ends.
			Application.DoEvents()
			Dim client As New WebClient
			client.DownloadFile(DataFile, FilePathName)

			Return True
		Catch ex As WebException
			' ErrMsg is assigned only here, so a successful call leaves the caller's earlier text
			' in it.
			ErrMsg = "Error getting file from the web site." & vbCrLf & vbCrLf & "URL = " & DataURL & FileName & vbCrLf & vbCrLf & ex.Message
			Return False
		End Try
	End Function

	Friend Function GetProgramVersion(Optional ByVal NrDots As Integer = 2) As String
		Dim Version As String = Application.ProductVersion
		Dim Pos1 As Integer = InStr(Version, ".", CompareMethod.Text)
		Dim Pos2 As Integer = InStr(Pos1 + 1, Version, ".", CompareMethod.Text)
		Dim Pos3 As Integer = InStr(Pos2 + 1, Version, ".", CompareMethod.Text)
		Dim Pos4 As Integer = InStr(Pos3 + 1, Version, ".", CompareMethod.Text)

		Select Case NrDots
			Case 0
				If Pos1 = 0 Then Return Version
				Return Left$(Version, Pos1 - 1)
			Case 1
				If Pos2 = 0 Then Return Version
				Return Left$(Version, Pos2 - 1)
			Case 2
				If Pos3 = 0 Then Return Version
				Return Left$(Version, Pos3 - 1)
			Case 3
				If Pos4 = 0 Then Return Version
				Return Left$(Version, Pos4 - 1)
			Case Else
				Return Version
		End Select
	End Function

	Friend Function GetRegistryKeyValue(ByVal KeyName As String, ByVal ValueName As String, ByRef KeyValue As String, Optional ByRef DefaultValue As String = "<not found>", Optional ByRef ErrMsg As String = "") As Boolean
		Try
			' Registry.GetValue returns Nothing when the key is missing and DefaultValue when only
			' the value is missing, and both become DefaultValue. The result is False only if that
			' equals "<not found>", so a caller supplying another default gets True with it.
			KeyValue = Registry.GetValue(KeyName, ValueName, DefaultValue)

			If IsNothing(KeyValue) Then KeyValue = DefaultValue
			If KeyValue = "<not found>" Then
				ErrMsg = "Key """ & KeyName & "\" & ValueName & """ not found."
				Return False
			End If

			ErrMsg = ""
			Return True
		Catch ex As Exception
			' Registry.GetValue throws for a key name without a valid root, such as one not
			' starting with HKEY_CURRENT_USER or another hive, and then KeyValue is cleared.
			KeyValue = ""
			ErrMsg = ex.Message
			Return False
		End Try
	End Function

	Friend Function GetRegistryTime(ByRef Section As String, ByRef Key As String, ByRef DefaultValue As String) As Date
		' GetSetting reads the per-user Visual Basic program settings area of the registry under
		' the product name and returns DefaultValue when the entry is absent.
		Dim strTime As String = Trim(UCase(GetSetting(Application.ProductName, Section, Key, DefaultValue)))
		Return GetTimeFromString(strTime)
	End Function

	''' <summary>
	''' Works on the decimal text, so 16 gives 1 + 6 = 7; Val of the '-' sign is 0, so -16 also
	''' gives 7.
	''' </summary>
	Friend Function GetSumOfDigits(ByVal X As Integer) As Integer
		Dim XStr As String = X.ToString
		Dim Sum As Integer = 0
		Dim Len As Integer = XStr.Length
		Dim i As Integer

		For i = 1 To Len
			Sum += Val(Mid(XStr, i, 1))
		Next

		Return Sum
	End Function

	Friend Function GetTextFromInternet(ByVal DataURL As String, ByVal FileName As String, ByRef FileText As String, Optional ByRef ErrMsg As String = "") As Boolean
		Try
			If Right$(DataURL, 1) <> "/" Then DataURL = DataURL & "/"

			' The trailing slash makes the base a folder, so Uri(BaseUri, FileName) appends
			' FileName instead of replacing the base's last path segment.
			Dim BaseUri As New Uri(DataURL)
			Dim UpdateTextUri As New Uri(BaseUri, FileName)
			Dim client As New WebClient
			Dim StrText As String

			StrText = client.DownloadString(UpdateTextUri)
			' Every kind of line ending goes first to Chr(30) and then to one CR, so CRLF stays a
			' single break: "a" CRLF "b" LF "c" becomes "a" CR "b" CR "c". A Chr(30) already in
			' the text also becomes CR.
			StrText = Replace(StrText, vbCrLf, Chr(30), , , CompareMethod.Text)
			StrText = Replace(StrText, vbCr, Chr(30), , , CompareMethod.Text)
			StrText = Replace(StrText, vbLf, Chr(30), , , CompareMethod.Text)
			StrText = Replace(StrText, Chr(30), vbCr, , , CompareMethod.Text)

			FileText = StrText

			Return True
		Catch ex As WebException
			' Only WebException is caught; a malformed DataURL raises UriFormatException to the
			' caller.
			ErrMsg = "Error getting file from the FENVEVIK web site." & vbCrLf & vbCrLf & "URL = " & DataURL & FileName & vbCrLf & vbCrLf & ex.Message
			Return False
		End Try
	End Function

	''' <summary>
	''' Text IsDate accepts is returned as parsed, and blank text or "0" gives Date.FromOADate(0),
	''' the base date at midnight. Anything else is read as a duration and added to that same base,
	''' so the time of day carries the length.
	''' </summary>
	Friend Function GetTimeFromString(ByVal TimeString As String) As Date
		Dim strText As String = TimeString
		Dim subStr() As String
		Dim subSubStr() As String
		Dim nrStr As Short
		Dim cnt As Short
		Dim dtTime As Date

		If IsDate(strText) Then
			GetTimeFromString = CDate(strText)
		ElseIf Len(Trim(strText)) = 0 Then
			GetTimeFromString = Date.FromOADate(0)
		ElseIf strText = "0" Then
			GetTimeFromString = Date.FromOADate(0)
		Else
			' Each unit word becomes ",code|", where code is a DateAdd interval (yyyy, m, d, h, n,
			' s). So "2H30M" turns into "2,h|30,n|", and every piece reads as "count,interval".
			' The text is upper-cased and matched case-sensitively, so a lower-case code is never
			' matched again, and each word is replaced before the single letters it contains.
			strText = Replace(strText, " ", "", , , CompareMethod.Text)
			strText = UCase(strText)
			strText = Replace(strText, "YEARS", ",yyyy|", , , CompareMethod.Binary)
			strText = Replace(strText, "YEAR", ",yyyy|", , , CompareMethod.Binary)
			strText = Replace(strText, "YR", ",yyyy|", , , CompareMethod.Binary)
			strText = Replace(strText, "MONTHS", ",m|", , , CompareMethod.Binary)
			strText = Replace(strText, "MONTH", ",m|", , , CompareMethod.Binary)
			strText = Replace(strText, "MON", ",m|", , , CompareMethod.Binary)
			strText = Replace(strText, "DAYS", ",d|", , , CompareMethod.Binary)
			strText = Replace(strText, "DAY", ",d|", , , CompareMethod.Binary)
			strText = Replace(strText, "Y", ",yyyy|", , , CompareMethod.Binary)
			strText = Replace(strText, "HOURS", ",h|", , , CompareMethod.Binary)
			strText = Replace(strText, "HOUR", ",h|", , , CompareMethod.Binary)
			strText = Replace(strText, "HRS", ",h|", , , CompareMethod.Binary)
			strText = Replace(strText, "HR", ",h|", , , CompareMethod.Binary)
			strText = Replace(strText, "H", ",h|", , , CompareMethod.Binary)
			strText = Replace(strText, "MINUTES", ",n|", , , CompareMethod.Binary)
			strText = Replace(strText, "MINUTE", ",n|", , , CompareMethod.Binary)
			strText = Replace(strText, "MINS", ",n|", , , CompareMethod.Binary)
			strText = Replace(strText, "MIN", ",n|", , , CompareMethod.Binary)
			strText = Replace(strText, "M", ",n|", , , CompareMethod.Binary)
			strText = Replace(strText, "SECONDS", ",s|", , , CompareMethod.Binary)
			strText = Replace(strText, "SECOND", ",s|", , , CompareMethod.Binary)
			strText = Replace(strText, "D", ",d|", , , CompareMethod.Binary)
			strText = Replace(strText, "SECS", ",s|", , , CompareMethod.Binary)
			strText = Replace(strText, "SEC", ",s|", , , CompareMethod.Binary)
			strText = Replace(strText, "S", ",s|", , , CompareMethod.Binary)

			' Trailing separators are removed so Split yields no empty last piece: "2,h|30,n|"
			' becomes "2,h|30,n".
			Do While Right$(strText, 1) = "|"
				strText = Left$(strText, Len(strText) - 1)
			Loop

			subStr = Split(strText, "|", , CompareMethod.Text)
			nrStr = UBound(subStr)
			dtTime = Date.FromOADate(0)

			' Each "count,interval" piece goes through DateAdd. "2H30M" adds 2 hours and then 30
			' minutes, giving 02:30 on the base date. A piece with no comma, such as a bare
			' number, has no subSubStr(1), and that exception reaches the caller.
			For cnt = 0 To nrStr
				subSubStr = Split(subStr(cnt), ",", , CompareMethod.Text)
				dtTime = DateAdd(subSubStr(1), Val(subSubStr(0)), dtTime)
			Next

			GetTimeFromString = dtTime
		End If
	End Function

	''' <summary>
	''' Accepts "&amp;H1F", "1FH" or plain decimal text, and the first two both give 31 through
	''' Val's &amp;H parsing. Val stops at the first character it cannot read, so "12ab" gives 12.
	''' </summary>
	Friend Function HexValue(ByVal ValueStr As String) As Short
		If UCase(Left$(ValueStr, 2)) = "&H" Then
			Return Val(ValueStr)
		ElseIf UCase(Right$(ValueStr, 1)) = "H" Then
			Return Val("&h" & Left$(ValueStr, Len(ValueStr) - 1))
		Else
			Return Val(ValueStr)
		End If
	End Function

	''' <summary>
	''' The = comparison follows Option Compare Text, so "abc" matches "ABC"; an empty list gives
	''' False.
	''' </summary>
	Friend Function IsInList(ByVal strItem As String, ByVal strList As String()) As Boolean
		Dim Index As Integer

		For Index = 0 To strList.Length - 1
			If strItem = strList(Index) Then Return True
		Next

		Return False
	End Function

	''' <summary>
	''' True only if every item appears in strList, so an empty strItems array gives True.
	''' </summary>
	Friend Function IsInList(ByVal strItems As String(), ByVal strList As String()) As Boolean
		Dim Index As Integer

		IsInList = True
		For Index = 0 To strItems.Length - 1
			If Not IsInList(strItems(Index), strList) Then Return False
		Next
	End Function

	Friend Function IsLowerCase(ByRef xChar As String) As Boolean
		Dim c As String = Left$(xChar, 1)

		' CompareOrdinal ignores Option Compare Text, so only ASCII a to z count; accented letters
		' and an empty string give False.
		If String.CompareOrdinal(c, "a") >= 0 And String.CompareOrdinal(c, "z") <= 0 Then
			Return True
		Else
			Return False
		End If
	End Function

	Friend Function IsOpenForm(ByVal strForm As String) As Boolean
		For Each frm As Form In Application.OpenForms
			' Matches the form's Name property, not its caption, and ignores case.
			If frm.Name = strForm Then Return True
		Next

		' Form not found in list of open forms.
		Return False
	End Function

	''' <summary>
	''' Tests each WMI Win32_Process command line against "*name*" or "*name*arguments*", so both
	''' must appear in that order, and returns the first match through p.
	''' </summary>
	Friend Function IsRunning(ByVal strProcess As String, ByVal strArguments As String, Optional ByRef p As Process = Nothing) As Boolean
		Try
			Dim strCondition As String = "*" & strProcess & "*"

			If strArguments <> "" Then strCondition = strCondition & strArguments & "*"

			Dim objSearcher As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_Process")

			For Each queryObj As System.Management.ManagementObject In objSearcher.Get()
				' Like ignores case here, and ?, # or [ in either argument act as pattern
				' characters.
				If queryObj.Item("CommandLine") Like strCondition Then
					p = Process.GetProcessById(queryObj.Item("ProcessID"))
					Return True
				End If
			Next

			p = Nothing
			Return False
		Catch ex As Exception
			' A process that exits between the WMI query and GetProcessById throws with this
			' message and gives False without being logged; other errors are logged and shown.
			If Not (ex.Message Like "Process with an Id of * is not running.") Then LogException(ex)
			Return False
		End Try
	End Function

	Friend Function IsTrue(ByRef Xstr As String) As Boolean
		If IsNumeric(Xstr) Then
			' A numeric string is True when its value is not zero, e.g. "2" or "-1"; "0" falls
			' through to the word list and gives False.
			If (Val(Xstr)) Then
				Return True
			End If
		End If

		' Matching ignores case, so "yes", "On" and "t" are accepted.
		Select Case UCase$(Xstr)
			Case "T"
				Return True
			Case "TRUE"
				Return True
			Case "Y"
				Return True
			Case "YES"
				Return True
			Case "ON"
				Return True
		End Select

		Return False
	End Function

	Friend Function IsUpperCase(ByRef xChar As String) As Boolean
		Dim c As String = Left$(xChar, 1)

		If String.CompareOrdinal(c, "A") >= 0 And String.CompareOrdinal(c, "Z") <= 0 Then
			Return True
		Else
			Return False
		End If
	End Function

	''' <summary>
	''' Luhn check from the rightmost digit: every second digit is doubled and a two-digit product
	''' is reduced to its digit sum. "18" gives 8 + 1 * 2 = 10 and passes; non-digits count as 0,
	''' and an empty string passes with total 0.
	''' </summary>
	Friend Function IsValidLuhnCheck(ByVal strDigits As String) As Boolean
		Dim v As Integer
		Dim x As Integer
		Dim n As Integer

		For n = 1 To strDigits.Length
			v = Val(Mid(strDigits, strDigits.Length - n + 1, 1))
			If n Mod 2 = 0 Then
				v *= 2
				' A doubled digit is at most 18, so a single GetSumOfDigits call already brings it
				' to one digit.
				Do While v.ToString.Length > 1
					v = GetSumOfDigits(v)
				Loop
			End If
			x += v
		Next

		Return (x Mod 10 = 0)
	End Function

	''' <summary>
	''' Parses the Point.ToString form "{X=10,Y=20}" into (10, 20). Both parts must be present, in
	''' either order, or the result is (0, 0); "x=10" also works because Like and Replace ignore
	''' case here.
	''' </summary>
	Friend Function LocationFromString(ByVal LocationStr As String) As Point
		Dim OK_X As Boolean = False
		Dim OK_Y As Boolean = False
		Dim PointStr As String = LocationStr
		Dim subStr() As String
		Dim Pt As Point

		PointStr = Replace(PointStr, "{", "", , , CompareMethod.Text)
		PointStr = Replace(PointStr, "}", "", , , CompareMethod.Text)
		subStr = Split(PointStr, ",", , CompareMethod.Text)
		For cnt As Integer = 0 To UBound(subStr)
			If subStr(cnt) Like "X=*" Then
				subStr(cnt) = Replace(subStr(cnt), "X=", "", , , CompareMethod.Text)
				Pt.X = Val(subStr(cnt))
				OK_X = True
			ElseIf subStr(cnt) Like "Y=*" Then
				subStr(cnt) = Replace(subStr(cnt), "Y=", "", , , CompareMethod.Text)
				Pt.Y = Val(subStr(cnt))
				OK_Y = True
			End If
		Next cnt

		If (Not (OK_X And OK_Y)) Then
			Pt.X = 0
			Pt.Y = 0
		End If

		Return Pt
	End Function

	''' <summary>
	''' Reads a DataSet XML file into ds. Lines is the caller's line buffer and is left as it is.
	''' Returns False with ErrMsg set on failure.
	''' </summary>
	Friend Function LoadXMLdata(ByVal FileName As String, ByRef ds As DataSet, ByRef Lines() As String, Optional ByRef ErrMsg As String = "") As Boolean
		Try
			ds.ReadXml(FileName)
			ErrMsg = ""
			Return True
		Catch ex As Exception
			ErrMsg = ex.Message
			Return False
		End Try
	End Function

	''' <summary>
	''' Writes a header with name, version, release date and local time with offset, underlined with
	''' dashes of the same length, then the exception's source, method, type, message and stack
	''' trace.
	''' </summary>
	Friend Sub LogException(ByVal ex As Exception, Optional ByVal DisplayError As Boolean = True)
		Dim Msg As String = MyName & " v" & MyVersion & " (" & MyReleaseDate & ") -- " & Format(Now, "yyyy-MM-dd HH:mm:ss (zzz)")
		Dim Len As Integer = Msg.Length

		Msg = Msg & vbCrLf & StrDup(Len, "-") _
				& vbCrLf & "Source:  " & ex.Source _
				& vbCrLf & "Method:  " & ex.TargetSite.ToString _
				& vbCrLf & "Type:  " & ex.GetType.ToString _
				& vbCrLf _
				& vbCrLf & "Message:  " & ex.Message _
				& vbCrLf _
				& vbCrLf & "StackTrace" _
				& vbCrLf & "----------" _
				& vbCrLf & ex.StackTrace _
				& vbCrLf _
				& vbCrLf & StrDup(Len, "=") _
				& vbCrLf _
				& vbCrLf _
				& vbCrLf

		' MyDataPath is empty until InitializeProgramInfo runs, and CreateDirectory throws on an
		' empty path, so logging depends on that call.
		If Not Directory.Exists(MyDataPath) Then Directory.CreateDirectory(MyDataPath)
		' The True argument appends, so earlier log entries are kept.
		My.Computer.FileSystem.WriteAllText(MyDataPath & MyName & " Error Log.txt", Msg, True)
		If DisplayError Then MsgBox(Msg, MsgBoxStyle.Information, "ERROR")
	End Sub

	''' <summary>
	''' FileText is left unchanged when the file is missing or reading fails.
	''' </summary>
	Friend Function ReadTextFile(ByVal FileName As String, ByRef FileText As String, Optional ByRef ErrMsg As String = "") As Boolean
		Dim Reader As StreamReader = Nothing

		Try
			If File.Exists(FileName) Then
				Reader = New StreamReader(FileName)
				FileText = Reader.ReadToEnd
				Reader.Close()
				ErrMsg = ""
				Return True
			Else
				ErrMsg = "File not found:  " & FileName
				Return False
			End If
		Catch ex As Exception
			ErrMsg = ex.Message
			If Not IsNothing(Reader) Then Reader.Close()
			Return False
		End Try
	End Function

	''' <summary>
	''' Writes ds as an XML file, creating its folder first. Returns False with ErrMsg set on failure.
	''' </summary>
	Friend Function SaveXMLdata(ByVal FileName As String, ByVal ds As DataSet, Optional ByRef ErrMsg As String = "") As Boolean
		Try
			' FileName must include a folder: for a bare name GetDirectoryName returns an empty
			' string, CreateDirectory throws, and the result is False.
			Directory.CreateDirectory(Path.GetDirectoryName(FileName))
			ds.WriteXml(FileName)
			ErrMsg = ""
			Return True
		Catch ex As Exception
			ErrMsg = ex.Message
			Return False
		End Try
	End Function

	Friend Function SetRegistryKeyValue(ByVal KeyName As String, ByVal ValueName As String, ByVal KeyValue As String, Optional ByRef ErrMsg As String = "") As Boolean
		Try
			' Registry.SetValue creates the key if needed and stores the text as a string value.
			Registry.SetValue(KeyName, ValueName, KeyValue)
			Return True
		Catch ex As Exception
			ErrMsg = ex.Message
			Return False
		End Try
	End Function

	Friend Function StringToDate(ByVal strDate As String, ByVal InvalidDate As Date) As Date
		If IsDate(strDate) Then Return CDate(strDate) Else Return InvalidDate
	End Function

	''' <summary>
	''' Keeps only digits and commas, then needs exactly two pieces. "{X=10,Y=20}" becomes "10,20"
	''' and gives (10, 20); a minus sign is dropped, so "-5,3" gives (5, 3). Any other piece count
	''' gives (0, 0).
	''' </summary>
	Friend Function StringToPoint(ByVal strPoint As String) As Point
		Dim strText As String = ""
		Dim strSubStr() As String

		For cnt As Integer = 1 To strPoint.Length
			If (IsNumeric(Mid(strPoint, cnt, 1))) Or (Mid(strPoint, cnt, 1) = ",") Then
				strText = strText & Mid(strPoint, cnt, 1)
			End If
		Next

		strSubStr = Split(strText, ",", , CompareMethod.Text)
		If strSubStr.Length <> 2 Then
			ReDim strSubStr(1)
			strSubStr(0) = 0
			strSubStr(1) = 0
		End If

		StringToPoint = New Point(CInt(Val(strSubStr(0))), CInt(Val(strSubStr(1))))
	End Function

	''' <summary>
	''' Divides by N repeatedly, and each remainder becomes the next digit to the left: 31 in base
	''' 16 leaves 15 ('F'), then 1, giving "1F". Zero returns an empty string; a negative value or a
	''' base outside 2 to 36 returns "&lt;error&gt;".
	''' </summary>
	Friend Function ToBaseN(ByRef Base10 As String, ByRef N As Short) As String
		Dim Val10 As Integer
		Dim Current As Short
		Dim Result As String = ""
		Dim XChar As String

		' Check that the base is OK.
		If (N < 2) Or (N > 36) Then Return "<error>"

		' Make sure the conversion is possible.
		If Val(Base10) < 0 Then Return "<error>"

		' Make the base 10 value into a Val10.
		Val10 = Val(Base10)

		' Convert the base 10 number to "Val10".
		Do While (Val10 > 0)
			' Find the current digit.
			Current = Val10 Mod N

			' Convert the digit to base N.
			Select Case Current
				Case 0 To 9
					XChar = Chr(Asc("0"c) + Current)
				' Digits above 9 continue with letters from A, so base 36 reaches Z.
				Case Else
					XChar = Chr(Asc("A"c) + Current - 10)
			End Select

			' Append the character at the start of Result.
			Result = XChar & Result

			' See if there's anything left to convert.
			Val10 = (Val10 \ N)
		Loop

		Return Result
	End Function

	''' <summary>
	''' True only when GetResponse returns. An HTTP error status or an unreachable host raises a
	''' WebException and gives False; other exceptions, such as from an invalid URL, reach the
	''' caller.
	''' </summary>
	Friend Function WebSiteIsAvailable(ByVal WebURL As String, Optional ByRef ErrMsg As String = "") As Boolean
		Try
			Dim Request As WebRequest
			Dim Response As WebResponse

			Request = WebRequest.Create(WebURL)
			Response = Request.GetResponse
			Response.Close()

			WebSiteIsAvailable = True
		Catch ex As WebException
			ErrMsg = ex.Message
			WebSiteIsAvailable = False
		End Try
	End Function

	''' <summary>
	''' Overwrites FileName rather than appending. The folder is the text before the last backslash,
	''' so "dir\a.txt" gives "dir"; a name with no backslash skips the folder check.
	''' </summary>
	Friend Function WriteTextFile(ByVal FileName As String, ByVal FileText As String, Optional ByVal CreateDirectory As Boolean = False, Optional ByRef ErrMsg As String = "") As Boolean
		Dim Writer As StreamWriter = Nothing
		Dim DirPath As String
		Dim i As Integer
		Dim OK As Boolean = True

		i = InStrRev(FileName, "\", , CompareMethod.Text)
		DirPath = Left$(FileName, Math.Max(i - 1, 0))
		If DirPath <> "" AndAlso Not Directory.Exists(DirPath) Then
			If CreateDirectory Then
				Try
					Directory.CreateDirectory(DirPath)
				Catch ex As Exception
					ErrMsg = "Error creating directory:  " & ex.Message
					WriteTextFile = False
					OK = False
				End Try
			Else
				' OK stays True on this branch, so the write is still attempted, and the
				' StreamWriter error message then replaces this one.
				ErrMsg = "Directory """ & DirPath & """ cannot be found."
			End If
		End If

		If OK Then
			Try
				Writer = New StreamWriter(FileName)
				Writer.Write(FileText)
				Writer.Close()
				ErrMsg = ""
				OK = True
			Catch ex As Exception
				ErrMsg = ex.Message
				If Not IsNothing(Writer) Then Writer.Close()
				OK = False
			End Try
		End If

		WriteTextFile = OK
	End Function

#Region " Move and Size Forms "

	''' <summary>
	''' Uses the primary screen's full bounds, whichever screen the form is on, and pins an
	''' oversized form to 0; a 1920-wide screen and an 800-wide form give x = 560.
	''' </summary>
	Friend Sub CenterForm(ByRef frm As Form)
		Dim xLoc As Integer
		Dim yLoc As Integer

		' Calculate X and Y location.
		xLoc = CInt(((Screen.PrimaryScreen.Bounds.Width - frm.Width) / 2))
		If xLoc < 0 Then xLoc = 0
		yLoc = CInt(((Screen.PrimaryScreen.Bounds.Height - frm.Height) / 2))
		If yLoc < 0 Then yLoc = 0

		' Move the form to the computed location.
		frm.DesktopLocation = New Point(xLoc, yLoc)
	End Sub

	Friend Sub ExitProgram(Optional ByVal SaveSettings As Boolean = False)
		' Flag that the program is exiting.
		ExitInProgress = True

		' Make sure all forms are closed.
		Do While Application.OpenForms.Count > 0
			' A closed form leaves OpenForms, so index 0 is always the next one; every form must
			' accept the close for this loop to end.
			Application.OpenForms(0).Close()
		Loop

		' Save user settings if requested.
		If SaveSettings Then My.Settings.Save()

		' Terminate the program gracefully.
		End
	End Sub

	''' <summary>
	''' Called once at start-up. Nothing in the program reads a character table, so there is nothing
	''' to set up.
	''' </summary>
	Friend Sub InitASCII()
	End Sub

	Friend Sub InitializeProgramInfo(Optional ByVal NrDots As Integer = 2)
		' Get the version of the program.
		InitializeProgramCopyright()
		InitializeProgramName()
		MyVersion = GetProgramVersion(NrDots)
		InitializeCompanyInformation()
	End Sub

	''' <summary>
	''' Restoring Normal first makes Width and Height the restored size. The point is then clamped
	''' so the right and bottom edges stay inside the working area of the monitor containing it,
	''' never below 0: X = 1700, a 400-wide form and right edge 1920 give 1520.
	''' </summary>
	Friend Sub SetWindowPosition(ByVal NewPosition As Point, ByRef Window As Form)
		Window.WindowState = FormWindowState.Normal
		Dim MonWorkingArea As Rectangle = Screen.GetWorkingArea(NewPosition)
		Dim NewLocX As Integer = Math.Min(NewPosition.X, (MonWorkingArea.Right - Window.Width))
		Dim NewLocY As Integer = Math.Min(NewPosition.Y, (MonWorkingArea.Bottom - Window.Height))
		NewLocX = Math.Max(NewLocX, 0)
		NewLocY = Math.Max(NewLocY, 0)
		Window.Location = New Point(NewLocX, NewLocY)
	End Sub

	''' <summary>
	''' Sleep takes whole milliseconds, so 1.5 seconds becomes 1500, and the thread is blocked
	''' throughout.
	''' </summary>
	Friend Sub SuspendProgram(ByRef SleepTime As Double)
		' Sleep for approximately the requested number of seconds.
		Sleep(1000 * SleepTime)
	End Sub

	''' <summary>
	''' Busy-waits dt seconds measured as OLE Automation date values, calling DoEvents on each pass
	''' when EventsOK is True; otherwise the thread spins without handling messages.
	''' </summary>
	Friend Sub TimeDelay(ByRef dt As Single, Optional ByRef EventsOK As Boolean = True)
		Dim CurDate As Double
		Dim CurTimer As Double
		Dim EndTime As Double

		' Set highest priority, since this is the most important action.
		Threading.Thread.CurrentThread.Priority = System.Threading.ThreadPriority.Highest

		' Get date and time.
		CurDate = Today.ToOADate
		' Timer is seconds since midnight, so date plus Timer / 86400 is the current moment as a
		' date value.
		CurTimer = DateAndTime.Timer

		' See if date just changed.
		If Date.FromOADate(CurDate) <> Today Then
			' Yes - reset date and timer.
			CurDate = Today.ToOADate
			' If midnight passed between reading Today and Timer, both are read again so they
			' describe the same day.
			CurTimer = DateAndTime.Timer
		End If

		' Derived from "Frac(Now)".
		EndTime = CurDate + (CurTimer + dt) / 86400#

		' Allow other events to run.
		Do Until Date.FromOADate(Today.ToOADate + DateAndTime.Timer / 86400) >= Date.FromOADate(EndTime)
			' Now is rebuilt the same way on each pass, so the wait also works across midnight. At
			' Timer 43200 with dt 2, EndTime is today + 43202 / 86400, two seconds past noon.
			If EventsOK Then Application.DoEvents()
		Loop
	End Sub

#End Region

#End Region

End Module

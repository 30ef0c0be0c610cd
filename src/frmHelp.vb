Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Friend Class frmHelp
	Inherits System.Windows.Forms.Form

  Private Shared m_vb6FormDefInstance As frmHelp
  Private Shared m_InitializingDefInstance As Boolean

  Public Sub New()
    MyBase.New()
    If m_vb6FormDefInstance Is Nothing Then
      If m_InitializingDefInstance Then
        m_vb6FormDefInstance = Me
      Else
        Try
          ' For the start-up form, the first instance created is the default instance.
          If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
            m_vb6FormDefInstance = Me
          End If
        Catch
        End Try
      End If
    End If
    ' This call is required by the Windows Form Designer.
    InitializeComponent()
  End Sub

  Public Shared Property DefInstance() As frmHelp
    Get
      ' A disposed instance is replaced, so callers get a live form even after the last one was
      ' closed.
      If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
        ' The flag tells the constructor to record this new form as the default instance.
        m_InitializingDefInstance = True
        m_vb6FormDefInstance = New frmHelp()
        m_InitializingDefInstance = False
      End If
      Return m_vb6FormDefInstance
    End Get
    Set(ByVal Value As frmHelp)
      m_vb6FormDefInstance = Value
    End Set
  End Property

  Private Sub frmHelp_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    ' Set this houw this form behaves in general.
    Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

    ' Dimension variables.
    Dim strTitle As String                     ' App title

    ' Initialize and load variables.
    Dim sr As System.IO.StreamReader = Nothing ' StreamReader object for reading the Help file.

    Try
      ' Set form title.
      strTitle = Replace(MyName, ".exe", "")
      Me.Text = strTitle & " Instruction Manual"

      ' Build name of help file.
      Dim strHelpFileName As String = strTitle & ".rtf"

      ' Load help file into text box.
      If System.IO.File.Exists(MyDataPath & strHelpFileName) Then
        ' Read the help RTF file from the data directory.
        sr = New System.IO.StreamReader(MyDataPath & strHelpFileName)
        ' The Rtf setter throws on text that is not valid RTF; the Catch below then closes the
        ' reader.
        rtbHelp.Rtf = sr.ReadToEnd()
        sr.Close()
      ElseIf System.IO.File.Exists(MyPath & strHelpFileName) Then
        ' Read the help RTF file from the EXE directory.
        sr = New System.IO.StreamReader(MyPath & strHelpFileName)
        rtbHelp.Rtf = sr.ReadToEnd()
        sr.Close()
      Else
        ' Inform user that the Help file is missing and then close the Help screen.
        Me.Hide()
        MsgBox("Help file not found!  On-screen help is not available." & vbCrLf & vbCrLf & "FILE:  " & strHelpFileName, _
          MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "HELP FILE ERROR!")
        Me.Close()
      End If

      ' Set the form title.
      Me.Text = MyName & " (v" & MyVersion & ") Instruction Manual"

    Catch err As Exception
      Me.Hide()
      MsgBox("Error reading help file!" & vbCrLf & vbCrLf & err.Message & vbCrLf & vbCrLf & "On-screen help is not available.", _
        MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "HELP FILE ERROR!")
      If Not IsNothing(sr) Then sr.Close()
      Me.Close()
    End Try

  End Sub

  Private Sub frmHelp_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
    ' Re-size the form to fit the screen.

    Try

      ' Dimension variables.

      ' Positioning and sizing parameters for the rich text box.
      Dim sngRtbHelpLeft As Single = 8
      Dim sngRtbHelpTop As Single = 8
      Dim sngRtbHelpWidth As Single = Me.ClientRectangle.Width - 16
      ' 20 covers an 8 top margin, a 4 gap above the button and 8 below it. With a 566x406 client
      ' and a 32-high button, the box is 550x354 and the button top is 366.
      Dim sngRtbHelpHeight As Single = Me.ClientRectangle.Height - btnExitHelp.Height - 20

      ' Re-size and position the htlp text box.
      rtbHelp.SetBounds(CInt(sngRtbHelpLeft), CInt(sngRtbHelpTop), CInt(sngRtbHelpWidth), CInt(sngRtbHelpHeight))

      ' Position and size the button.
      ' Ignore this error as we're not actually setting the heighth.
      sngRtbHelpLeft = 8
      sngRtbHelpTop = sngRtbHelpTop + sngRtbHelpHeight + 4
      ' Height is passed as 0 but left out of BoundsSpecified, so the button keeps its height.
      btnExitHelp.SetBounds(CInt(sngRtbHelpLeft), CInt(sngRtbHelpTop), CInt(sngRtbHelpWidth), 0, BoundsSpecified.Y Or BoundsSpecified.Width Or BoundsSpecified.X)

    Catch err As Exception
      MsgBox("Error re-sizing Help window!" & vbCrLf & vbCrLf & err.Message, _
        MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "FATAL ERROR!")
      AbortProgram = True
      Call ExitProgram(False)
    End Try

  End Sub

	Private Sub btnExitHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitHelp.Click
		Me.Close()
	End Sub

End Class

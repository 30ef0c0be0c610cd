Option Compare Text
Option Strict On
Option Explicit On

Module modDonationScreen
    ' Stores whether to display the Don't Display Again checkbox
    Public DisplayDonationCheckBox As Boolean = True

    ' Flag for enabling or disabling Donations.
    Public DonationsEnabled As Boolean = True
    ' The web page for making a donation.
    Public ReadOnly Property DonationPageURL() As String
        Get
            Return ("http://www.softwaredonations.example/fenvevik/donate.htm")
        End Get
    End Property
    ' The web page's Title.  Should end with * to make it match any continuation of the
    ' title after an * is added (Ex: Asterisk is added by certain publishers).
    Public ReadOnly Property DonationPageTitle() As String
        Get
            Return ("*FENVEVIK*Software*Donation*Page*")
        End Get
    End Property
    ' Stores the Registry key name for enabling or disabling Donations.
    Public ReadOnly Property DonationKeyName() As String
        Get
            Return ("HKEY_CURRENT_USER\Software\RNA Software\" & MyName)
        End Get
    End Property
    ' Stores the Registry value name for enabling or disabling Donations.
    Public ReadOnly Property DonationKeyValue() As String
        Get
            Return ("DisplayDonationScreen")
        End Get
    End Property

    ''' <summary>
    '''  The procedure displays the optional Donate Screen.  The user may 
    '''  choose not to show this during the first use of this software only, by
    '''  clicking Don't Show This Again.  In that case, it stores the information to 
    '''  this computer's Registry.
    ''' </summary>
    Public Sub DisplayDonationScreen(Optional CheckRegistry As Boolean = True, Optional DisplayCheckBox As Boolean = True)
        Try
            If DonationsEnabled Then ' Only do this if Donations are enabled. 
                Dim Displayed As String = ""
                DisplayDonationCheckBox = DisplayCheckBox
                Dim ShowScreen As Boolean

                ' Ask the user if they want to donate.
                ' Otherwise, Don't ask.
                If CheckRegistry Then
                    ' A missing value falls back to "True", so the screen shows until a "don't
                    ' show again" choice is saved.
                    GetRegistryKeyValue(DonationKeyName, DonationKeyValue, Displayed, CStr(True), "")
                    ShowScreen = IsTrue(Displayed)
                Else
                    ' Skipping the registry check always shows the screen, whatever choice was
                    ' saved.
                    ShowScreen = True
                End If

                If ShowScreen Then ' Display if True
                    frmDonate.ShowDialog()
                End If
            End If
        Catch ex As Exception
            ' Any failure while showing the prompt is treated as fatal and ends the program.
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    ''' <summary>
    ''' This method opens the browser to the Donation Page and
    ''' keeps the program running until the donation page is 
    ''' closed.
    ''' </summary>
    Public Sub GoToDonationPage()
        Try
            Dim oProcess As Process = Diagnostics.Process.Start(DonationPageURL)
            ' Polling starts only after this pause. A page whose window title has not appeared yet
            ' would end the loop on its first pass.
            Threading.Thread.Sleep(5000) ' give some time for the donation page to load

            Dim DonationPageFound As Boolean = False
            ' Check if the Donation Page active, which indicates that it has not been closed yet.
            Do
                Dim processes As Process() = Process.GetProcesses ' Get a list of running processes.

                ' Reset on every pass so the loop ends on the first pass where no window title
                ' matches.
                DonationPageFound = False
                For Each oProcess In processes
                    ' Like uses Option Compare Text here, so the title match ignores case and each
                    ' * matches any run of characters.
                    If oProcess.MainWindowTitle Like DonationPageTitle Then
                        DonationPageFound = True
                        Exit For
                    End If
                Next
            Loop While DonationPageFound
        Catch ex As Exception
            ' Errors here only show a message, and the program keeps running.
            MsgBox("An error occurred while trying to open the FENVEVIK Software Donation Page." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "BROWSER ERROR!")
        End Try

    End Sub
End Module

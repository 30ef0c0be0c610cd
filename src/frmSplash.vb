Option Explicit On

''' <summary>
''' The start-up screen. Display shows it without blocking, so the program goes on loading while
''' it is up; the loader closes and disposes it when the main window is ready.
''' </summary>
Public Class frmSplash

    ''' <summary>
    ''' Shows the texts and ProgramLogo at Position on the primary screen. AlwaysOnTop keeps the
    ''' screen above other windows, and ShowInTaskbar gives it a taskbar button.
    ''' </summary>
    Friend Sub Display(ByVal Title As String, ByVal Version As String, ByVal Company As String, ByVal Copyright As String, ByVal Position As enumPosition, ByVal AlwaysOnTop As Boolean, ByVal ShowInTaskbar As Boolean)
        Try
            Dim Area As Rectangle = Screen.PrimaryScreen.WorkingArea

            lblTitle.Text = Title
            lblVersion.Text = Version
            lblCompany.Text = Company
            lblCopyright.Text = Copyright
            picLogo.Image = ProgramLogo
            Me.TopMost = AlwaysOnTop
            Me.ShowInTaskbar = ShowInTaskbar

            ' The positions run left to right, then top to bottom: column Position Mod 3, row
            ' Position \ 3, so POSITION_CENTER (4) is the middle of the screen.
            Me.Location = New Point(Area.Left + (Area.Width - Me.Width) * (Position Mod 3) \ 2, Area.Top + (Area.Height - Me.Height) * (Position \ 3) \ 2)
            Me.Show()
            Me.Refresh()
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

End Class

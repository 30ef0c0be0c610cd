Option Explicit On

''' <summary>
''' Help &gt; About: the program details that InitializeProgramInfo fills, closed with OK.
''' </summary>
Public Class frmAbout

    ''' <summary>
    ''' Fills every label from program-wide values. Any failure is logged, AbortProgram is set and
    ''' the program ends.
    ''' </summary>
    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "About " & MyTitle
            picLogo.Image = ProgramLogo
            lblTitle.Text = MyTitle
            lblVersion.Text = "Version " & MyVersion
            lblReleaseDate.Text = MyReleaseDate
            lblCopyright.Text = MyCopyright
            lblDescription.Text = MyDescription
            lblCompany.Text = MyCompany
            ' Joining MyAddress with CRLF puts each element on its own line of the label.
            lblAddress.Text = Join(MyAddress, vbCrLf)
            lblAuthor.Text = MyAuthor
            lblWeb.Text = MyWeb
            lblPhone.Text = MyPhone
        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' This returns control to the caller's ShowDialog, which then disposes the form.
        Me.Close()
    End Sub

End Class

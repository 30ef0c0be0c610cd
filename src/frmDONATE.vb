' Shows a donation prompt whose two buttons either open the donation page and close, or just
' close. Both routes go through FormClosing, which writes the checkbox state to the registry
' before FormClosed disposes the form. Errors are logged and end the program.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Security.AccessControl
Imports Microsoft.VisualBasic.PowerPacks

Public Class frmDonate
	Inherits System.Windows.Forms.Form

  Private Sub frmDonate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    Try

      Me.Dispose()

    Catch ex As Exception
      ' Log this error.
      LogException(ex, True)

      AbortProgram = True

      ' Exit the program.
      Call ExitProgram(False)
    End Try
  End Sub

  Private Sub frmDonate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    Try

      Dim strKeyValue As String

      If chkDonate.Checked Then
        ' With Option Strict Off the Boolean becomes the text "False" or "True", so a checked box
        ' stores "False" and an unchecked box stores "True".
        strKeyValue = False
      Else
        strKeyValue = True
      End If

      ' This still runs when Load hid the checkbox, so its unchanged state is written anyway.
      Call SetRegistryKeyValue(DonationKeyName, DonationKeyValue, strKeyValue, "")


    Catch ex As Exception
      ' Log this error.
      LogException(ex, True)

      AbortProgram = True

      ' Exit the program.
      Call ExitProgram(False)
    End Try
  End Sub

  Private Sub frmDonate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

    chkDonate.Visible = DisplayDonationCheckBox

  End Sub

  Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
    Try

      Me.Close()

    Catch ex As Exception
      ' Log this error.
      LogException(ex, True)

      AbortProgram = True

      ' Exit the program.
      Call ExitProgram(False)
    End Try
  End Sub

  Private Sub btnDonate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDonate.Click
    ' The Close call that follows runs FormClosing, which saves the checkbox choice.
    Call GoToDonationPage()
    Me.Close()
  End Sub

End Class

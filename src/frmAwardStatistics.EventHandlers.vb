' Handles the award statistics form's events: filter buttons, award tabs, the map picture and the
' menu. QSL method buttons toggle independently, while the mode and band buttons each pick one
' value. The SelectedBand and SelectedMethod properties at the end hold that filter state; their
' setters recolour the buttons with SetupData.ButtonHighlightColor or WhiteSmoke and call
' DisplayLogData. Switching tabs recalculates WAS or DXCC figures and plots them, with
' IncludeDeleted chosen per tab. In each handler that has a Try block, an exception is logged,
' AbortProgram is set and ExitProgram(False) ends the run.
Option Compare Text

Partial Public Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

#Region "Properties"

    ''' <summary>
    ''' Backing field for SelectedBand; set it only through the property so the band buttons and the
    ''' log display stay in step with it.
    ''' </summary>
    Private propSelectedBand As enumBand

#End Region

#Region "Event Procedures"

    Private Sub frmAwardStats_Move( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs _
        ) Handles Me.Move
        ' Any exception here is treated as fatal, as in the other handlers below: it is logged,
        ' AbortProgram is set and the program exits.
        Try
            ' A minimised window reports a placeholder location rather than its real one, so
            ' WindowPosition keeps the last normal position instead.
            If WindowState <> FormWindowState.Minimized Then WindowPosition = Me.Location
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try
    End Sub

    Private Sub btnCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCard.Click

        Try
            ' The setter toggles the flag, recomputes the Any entry, recolours this button and
            ' calls DisplayLogData. The lines below then set the same colour and Any value again
            ' and display once more.
            SelectedMethod(enumMethod.Card) = Not SelectedMethod(enumMethod.Card)
            If SelectedMethod(enumMethod.Card) Then
                ' CInt throws if the setting is not numeric, which sends control to the Catch and
                ' ends the program. The setter uses Val, which yields 0 for such text.
                btnCard.BackColor = Color.FromArgb(CInt(SetupData.ButtonHighlightColor))
            Else
                btnCard.BackColor = Color.WhiteSmoke
            End If
            Dim AllSelected As Boolean = True
            ' The loop walks the enum values from Card to eQSL inclusive. AllSelected stays True
            ' only if every one of them is on, so turning any one off clears Any.
            For QSLmethod As enumMethod = enumMethod.Card To enumMethod.eQSL
                AllSelected = AllSelected And SelectedMethod(QSLmethod)
            Next
            SelectedMethod(enumMethod.Any) = AllSelected
            Call DisplayLogData()

        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnDirect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDirect.Click

        Try
            ' Same toggle as btnCard_Click, applied to the Direct method.
            SelectedMethod(enumMethod.Direct) = Not SelectedMethod(enumMethod.Direct)
            If SelectedMethod(enumMethod.Direct) Then
                btnDirect.BackColor = Color.FromArgb(CInt(SetupData.ButtonHighlightColor))
            Else
                btnDirect.BackColor = Color.WhiteSmoke
            End If
            Dim AllSelected As Boolean = True
            For QSLmethod As enumMethod = enumMethod.Card To enumMethod.eQSL
                AllSelected = AllSelected And SelectedMethod(QSLmethod)
            Next
            SelectedMethod(enumMethod.Any) = AllSelected
            Call DisplayLogData()

        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnBureau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBureau.Click

        Try
            ' Same toggle for Bureau. Several methods may be on at once, unlike the exclusive mode
            ' and band choices.
            SelectedMethod(enumMethod.Bureau) = Not SelectedMethod(enumMethod.Bureau)
            If SelectedMethod(enumMethod.Bureau) Then
                btnBureau.BackColor = Color.FromArgb(CInt(SetupData.ButtonHighlightColor))
            Else
                btnBureau.BackColor = Color.WhiteSmoke
            End If
            Dim AllSelected As Boolean = True
            For QSLmethod As enumMethod = enumMethod.Card To enumMethod.eQSL
                AllSelected = AllSelected And SelectedMethod(QSLmethod)
            Next
            SelectedMethod(enumMethod.Any) = AllSelected
            Call DisplayLogData()

        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnElectronic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnElectronic.Click

        Try
            ' Same toggle for Electronic. For example, with all but Electronic on, this click
            ' turns it on and Any becomes True.
            SelectedMethod(enumMethod.Electronic) = Not SelectedMethod(enumMethod.Electronic)
            If SelectedMethod(enumMethod.Electronic) Then
                btnElectronic.BackColor = Color.FromArgb(CInt(SetupData.ButtonHighlightColor))
            Else
                btnElectronic.BackColor = Color.WhiteSmoke
            End If
            Dim AllSelected As Boolean = True
            For QSLmethod As enumMethod = enumMethod.Card To enumMethod.eQSL
                AllSelected = AllSelected And SelectedMethod(QSLmethod)
            Next
            SelectedMethod(enumMethod.Any) = AllSelected
            Call DisplayLogData()

        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnLOTW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLOTW.Click

        Try
            ' Same toggle for LOTW; turning it off while all were on drops Any back to False.
            SelectedMethod(enumMethod.LOTW) = Not SelectedMethod(enumMethod.LOTW)
            If SelectedMethod(enumMethod.LOTW) Then
                btnLOTW.BackColor = Color.FromArgb(CInt(SetupData.ButtonHighlightColor))
            Else
                btnLOTW.BackColor = Color.WhiteSmoke
            End If
            Dim AllSelected As Boolean = True
            For QSLmethod As enumMethod = enumMethod.Card To enumMethod.eQSL
                AllSelected = AllSelected And SelectedMethod(QSLmethod)
            Next
            SelectedMethod(enumMethod.Any) = AllSelected
            Call DisplayLogData()

        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btneQSL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btneQSL.Click

        Try
            ' Same toggle for eQSL, the last value in the Card to eQSL range the loop checks.
            SelectedMethod(enumMethod.eQSL) = Not SelectedMethod(enumMethod.eQSL)
            If SelectedMethod(enumMethod.eQSL) Then
                btneQSL.BackColor = Color.FromArgb(CInt(SetupData.ButtonHighlightColor))
            Else
                btneQSL.BackColor = Color.WhiteSmoke
            End If
            Dim AllSelected As Boolean = True
            For QSLmethod As enumMethod = enumMethod.Card To enumMethod.eQSL
                AllSelected = AllSelected And SelectedMethod(QSLmethod)
            Next
            SelectedMethod(enumMethod.Any) = AllSelected
            Call DisplayLogData()

        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnMixed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMixed.Click

        Try
            ' Modes are exclusive, so each mode button assigns one value to SelectedMode instead
            ' of toggling a flag.
            SelectedMode = enumMode.MODE_Mixed
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnCW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCW.Click

        Try
            ' Replaces whatever mode was selected with CW.
            SelectedMode = enumMode.MODE_CW
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhone.Click

        Try
            ' Replaces the current mode with Phone.
            SelectedMode = enumMode.MODE_Phone
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnRTTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRTTY.Click

        Try
            ' Replaces the current mode with RTTY.
            SelectedMode = enumMode.MODE_RTTY
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnDigital_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDigital.Click

        Try
            ' Replaces the current mode with Digital.
            SelectedMode = enumMode.MODE_Digital
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btnAnyBand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnyBand.Click

        Try
            ' The SelectedBand setter highlights only the matching button, whitens all the others
            ' and calls DisplayLogData. Choosing Any therefore clears any single-band highlight.
            SelectedBand = enumBand.BAND_Any
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn160m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn160m.Click

        Try
            ' Each band button below assigns its own enum value in the same way. Clicking an
            ' already selected band still re-runs the setter and redraws.
            SelectedBand = enumBand.BAND_160m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn80m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn80m.Click

        Try
            SelectedBand = enumBand.BAND_80m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn40m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn40m.Click

        Try
            SelectedBand = enumBand.BAND_40m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn30m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn30m.Click

        Try
            SelectedBand = enumBand.BAND_30m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn20m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn20m.Click

        Try
            SelectedBand = enumBand.BAND_20m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn17m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn17m.Click

        Try
            SelectedBand = enumBand.BAND_17m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn15m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn15m.Click

        Try
            SelectedBand = enumBand.BAND_15m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn12m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn12m.Click

        Try
            SelectedBand = enumBand.BAND_12m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn10m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10m.Click

        Try
            SelectedBand = enumBand.BAND_10m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn6m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6m.Click

        Try
            SelectedBand = enumBand.BAND_6m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub btn2m_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2m.Click

        Try
            SelectedBand = enumBand.BAND_2m
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub chkDeletedEntities_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDeletedEntities.CheckedChanged

        Try
            ' The checkbox value is stored first; then the DXCC figures are recalculated and the
            ' chart replotted, in that order.
            IncludeDeleted = chkDeletedEntities.Checked
            Call CalculateDXCC()
            Call PlotDXCCchart()
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub picMap_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMap.MouseUp

        Try
            ' Any mouse button released over the map asks whether to save. Answering No leaves
            ' everything unchanged.
            If MsgBox("Do you want to save the current map to a picture file?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "SAVE MAP TO FILE?") = MsgBoxResult.Yes Then
                Dim FileName As String
                Dim Mode As String = ModeToString(SelectedMode)
                Dim Band As String = BandToString(SelectedBand)
                ' The default name is built from the filters. For example, mode text "CW" and band
                ' text "20m" give "WAS_CW_20m.jpg". A blank or all-space mode or band string is
                ' left out, so both blank give "WAS.jpg".
                FileName = "WAS"
                If Len(Trim(Mode)) > 0 Then FileName &= "_" & Mode
                If Len(Trim(Band)) > 0 Then FileName &= "_" & Band
                FileName &= ".jpg"
                ' The dialog opens in the user's Pictures folder with the built name already
                ' filled in.
                dlgSaveMap.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
                dlgSaveMap.FileName = FileName
                If dlgSaveMap.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The image is always written in JPEG format, whatever extension the user
                    ' types in the dialog.
                    picMap.Image.Save(dlgSaveMap.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                End If
            End If

        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub tabAwards_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabAwards.SelectedIndexChanged

        Try
            ' The tab is matched by its caption text. Option Compare Text makes the match
            ' case-insensitive, and a caption matching none of the cases does nothing.
            Select Case tabAwards.SelectedTab.Text
                Case Is = "WAS Map"
                    ' Both WAS tabs show the band and mode filters and run the same
                    ' calculate-then-plot pair.
                    Me.grpBand.Visible = True
                    Me.grpMode.Visible = True
                    Call CalculateWAS()
                    Call PlotStates()
                Case Is = "WAS List"
                    Me.grpBand.Visible = True
                    Me.grpMode.Visible = True
                    Call CalculateWAS()
                    Call PlotStates()
                Case Is = "DXCC Chart"
                    ' The chart hides both filter groups and follows the deleted-entities
                    ' checkbox.
                    Me.grpBand.Visible = False
                    Me.grpMode.Visible = False
                    IncludeDeleted = Me.chkDeletedEntities.Checked
                    Call CalculateDXCC()
                    Call PlotDXCCchart()
                Case Is = "DXCC List"
                    ' The list keeps the band filter but hides the mode filter. It sets
                    ' IncludeDeleted to True whatever the checkbox says, so the next chart visit
                    ' re-reads the checkbox.
                    Me.grpBand.Visible = True
                    Me.grpMode.Visible = False
                    IncludeDeleted = True
                    Call CalculateDXCC()
                    Call PlotDXCClist()
            End Select
        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

    Private Sub mnuAbout_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
        ) Handles mnuAbout.Click

        ' The main form is hidden while the modal About box is up and shown again after it closes.
        Me.Hide()
        frmAbout.ShowDialog()
        ' Disposing the default form instance means the next use of frmAbout creates a fresh one.
        frmAbout.Dispose()
        Me.Show()

    End Sub

    Private Sub mnuDonate_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
        ) Handles mnuDonate.Click

        Me.Hide()
        ' The main form stays hidden until the donation screen returns.
        DisplayDonationScreen(False, False)
        Me.Show()

    End Sub

    Private Sub mnuExit_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
        ) Handles mnuExit.Click

        ' Normal exit: AbortProgram is left as it is, unlike the error paths, which set it before
        ' calling ExitProgram.
        Call ExitProgram(False)

    End Sub

    Private Sub mnuHelp_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
        ) Handles mnuHelp.Click

        ' Modal help; the main form stays visible behind it, and disposing makes the next open
        ' start from a fresh instance.
        frmHelp.ShowDialog()
        frmHelp.Dispose()

    End Sub

    Private Sub mnuSetup_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
        ) Handles mnuSetup.Click

        Try
            ' ErrorMessage is passed to LoadLogData and LoadSetupData, which report failure by
            ' returning False with the text in ErrorMessage.
            Dim ErrorMessage As String = ""
            ' Log data is reloaded only when setup is confirmed with OK. The display steps after
            ' End If run even when setup is cancelled.
            If frmSetup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Call SaveSetupData()
                Me.Refresh()   '--- to ensure correct display of workspace window
                While LoadLogData(ErrorMessage) = False     '--- loop until all log data is correctly loaded
                    If MsgBox("Error loading log data!" & vbCrLf & vbCrLf & _
                              ErrorMessage & vbCrLf & vbCrLf & _
                              "Do you want to go to the set-up form?", _
                              MsgBoxStyle.YesNo Or MsgBoxStyle.Question, _
                              "LOG DATA ERROR!") = MsgBoxResult.Yes Then    '--- if user wants to go to config page
                        ' If the user cancels here, the loop retries LoadLogData with unchanged
                        ' settings, so the same error prompt can appear again.
                        If frmSetup.ShowDialog() = Windows.Forms.DialogResult.OK Then Call SaveSetupData() '--- enables user to change config settings
                    Else
                        Call ExitProgram(False)                             '--- if user doesn't want to go to config page, allow program to be closed
                    End If
                End While
            End If
            ' The display is reformatted, and the setup data reloaded, whether or not the setup
            ' dialog was accepted.
            FormatDisplay()
            If LoadSetupData(False, ErrorMessage) = False Then
                ' A setup load failure is turned into an exception so it reaches the shared
                ' log-and-exit handler below.
                Throw New ApplicationException(ErrorMessage)
            End If
            Call DisplayLogData()
            ' Closing and disposing the default setup form makes the next menu click open a fresh
            ' instance.
            frmSetup.Close()
            frmSetup.Dispose()

        Catch ex As Exception
            Call LogException(ex, True)
            AbortProgram = True
            Call ExitProgram(False)
        End Try

    End Sub

#End Region

#Region "Property Set/Get"

    Private Property SelectedBand() As enumBand
        Get
            ' Returns the stored band without side effects; all work happens in the setter.
            SelectedBand = propSelectedBand
        End Get
        Set(ByVal vSelectedBand As enumBand)
            ' The field is stored before the buttons are recoloured, so DisplayLogData at the end
            ' reads the new band.
            propSelectedBand = vSelectedBand
            If propSelectedBand = enumBand.BAND_Any Then
                ' Val parses the stored setting as a number passed to FromArgb; non-numeric text
                ' gives 0, which FromArgb treats as transparent black.
                btnAnyBand.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btnAnyBand.BackColor = Color.WhiteSmoke
            End If
            ' Each band button is compared in turn, so exactly one button ends up highlighted for
            ' any listed value. A value matching none of them leaves every button white.
            If propSelectedBand = enumBand.BAND_160m Then
                btn160m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn160m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_80m Then
                btn80m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn80m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_40m Then
                btn40m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn40m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_30m Then
                btn30m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn30m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_20m Then
                btn20m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn20m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_17m Then
                btn17m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn17m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_15m Then
                btn15m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn15m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_12m Then
                btn12m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn12m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_10m Then
                btn10m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn10m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_6m Then
                btn6m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn6m.BackColor = Color.WhiteSmoke
            End If
            If propSelectedBand = enumBand.BAND_2m Then
                btn2m.BackColor = Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                btn2m.BackColor = Color.WhiteSmoke
            End If
            ' Every assignment redraws the log data, even one that sets the band already selected.
            Call DisplayLogData()
        End Set

    End Property

    ''' <summary>
    ''' Indexed by method, this property reads and writes the propSelectedMethod array, and its
    ''' setter keeps the Any entry consistent with the individual methods.
    ''' </summary>
    Private Property SelectedMethod(ByVal Method As enumMethod) As Boolean
        Get
            ' Reads the flag straight from the array without recomputing Any.
            SelectedMethod = propSelectedMethod(Method)
        End Get
        Set(ByVal vSelectedMethod As Boolean)
            ' The flag is stored before Any is recomputed, so the loop below sees the new value.
            propSelectedMethod(Method) = vSelectedMethod
            Dim AllSelected As Boolean = True
            ' The loop reads through the getter, which returns the stored array entries. Any is
            ' True only if all methods from Card to eQSL are set.
            For QSLmethod As enumMethod = enumMethod.Card To enumMethod.eQSL
                AllSelected = AllSelected And SelectedMethod(QSLmethod)
            Next
            ' Written to the array directly instead of through the property, so the setter does
            ' not call itself.
            propSelectedMethod(enumMethod.Any) = AllSelected
            ' The local variable named Color hides the Drawing.Color type inside this setter,
            ' which is why the type is written out in full below.
            Dim Color As Drawing.Color
            If vSelectedMethod Then
                Color = Drawing.Color.FromArgb(Val(SetupData.ButtonHighlightColor))
            Else
                Color = Drawing.Color.WhiteSmoke
            End If
            ' There is no branch for Any, so assigning the Any flag updates the array and redraws
            ' but changes no button.
            Select Case Method
                Case Is = enumMethod.Bureau
                    btnBureau.BackColor = Color
                Case Is = enumMethod.Card
                    btnCard.BackColor = Color
                Case Is = enumMethod.Direct
                    btnDirect.BackColor = Color
                Case Is = enumMethod.Electronic
                    btnElectronic.BackColor = Color
                Case Is = enumMethod.eQSL
                    btneQSL.BackColor = Color
                Case Is = enumMethod.LOTW
                    btnLOTW.BackColor = Color
            End Select
            ' Every assignment redraws the log data, including one that leaves the flag unchanged.
            Call DisplayLogData()
        End Set

    End Property

#End Region

End Class

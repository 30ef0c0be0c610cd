' Draws the award statistics on this form: the DXCC chart cells, a per-entity DXCC grid with
' stacked worked/confirmed bars for Mixed, CW, Phone and RTTY, and a states map with Alaska and
' Hawaii boxes and its own progress bar. Every value is read from the shared arrays DXCCcounts and
' WASstatus, indexed by the form's SelectedBand and SelectedMode. Colors come from SetupData as
' numeric text turned into ARGB integers. Each plot routine catches any exception, logs it, sets
' AbortProgram and calls ExitProgram(False), so a drawing failure ends the program instead of
' leaving a half-drawn view. Option Compare Text makes every string "=" below case-insensitive.
Option Compare Text
Option Explicit On

Partial Public Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

#Region "Plotts"
    ''' <summary>
    ''' Fills every chart cell: each mode from Mixed to Digital, each band from BAND_Any to BAND_All,
    ''' and each status from Needed to Confirmed. This relies on the enum values being consecutive.
    ''' The challenge cell is drawn once, after the loops.
    ''' </summary>
    Private Sub PlotDXCCchart()

        Dim Band As enumBand
        Dim Mode As enumMode
        Dim Status As enumStatus

        Try
            For Mode = enumMode.MODE_Mixed To enumMode.MODE_Digital
                For Band = enumBand.BAND_Any To enumBand.BAND_All
                    For Status = enumStatus.STATUS_Needed To enumStatus.STATUS_Confirmed
                        PlotChartCell(Mode, Band, Status)
                    Next Status
                Next Band
            Next Mode

            ' PlotChallengeCell takes no mode, band or status, so it is called once, after every
            ' cell has been drawn.
            PlotChallengeCell()

        Catch ex As Exception
            ' A failure in any single cell abandons the remaining cells and shuts the program down
            ' through AbortProgram and ExitProgram.
            LogException(ex, False)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub

    ''' <summary>
    ''' Walks every entity once to fill grid columns 1 to 4 and count worked and confirmed entities
    ''' per mode, then uses those counts to size four stacked bar panels, the 100-entity marker
    ''' lines and the header colors.
    ''' </summary>
    Private Sub PlotDXCClist()

        Dim mStatus As enumStatus
        Dim nEntity As UShort
        Dim nMode As Integer
        Dim nHeaderMixed_Worked, nHeaderMixed_Confirmed As UShort
        Dim nHeaderCW_Worked, nHeaderCW_Confirmed As UShort
        Dim nHeaderPhone_Worked, nHeaderPhone_Confirmed As UShort
        Dim nHeaderRTTY_Worked, nHeaderRTTY_Confirmed As UShort

        Try
            ' One worked/confirmed pair per bar. A confirmed entity also increments its worked
            ' counter, so worked is never below confirmed, and the bar code draws worked minus
            ' confirmed on top of the confirmed part.
            nHeaderMixed_Worked = 0
            nHeaderMixed_Confirmed = 0
            nHeaderCW_Worked = 0
            nHeaderCW_Confirmed = 0
            nHeaderPhone_Worked = 0
            nHeaderPhone_Confirmed = 0
            nHeaderRTTY_Worked = 0
            nHeaderRTTY_Confirmed = 0
            ' Entity numbers run from 1 to NrEntities and map to grid rows 0 to NrEntities - 1, so
            ' the grid must already hold at least NrEntities rows. Entity index 0 is not visited
            ' here; it is read only for the column headers below.
            For nEntity = 1 To NrEntities
                'plot MIXED box
                If DXCCcounts(nEntity, SelectedBand, enumMode.MODE_Mixed, enumStatus.STATUS_Confirmed) > 0 Then
                    mStatus = enumStatus.STATUS_Confirmed
                ElseIf DXCCcounts(nEntity, SelectedBand, enumMode.MODE_Mixed, enumStatus.STATUS_Worked) > 0 Then
                    mStatus = enumStatus.STATUS_Worked
                Else
                    mStatus = enumStatus.STATUS_Needed
                End If
                Select Case mStatus
                    Case enumStatus.STATUS_Needed

                        ' A needed entity gets an empty white cell, which also clears any text
                        ' left from an earlier band.
                        dataDXCClist.Rows(nEntity - 1).Cells(1).Value = ""
                        dataDXCClist.Rows(nEntity - 1).Cells(1).Style.BackColor = System.Drawing.Color.White

                    Case enumStatus.STATUS_Worked

                        ' CUShort is applied because the Integer sum is assigned back to a UShort;
                        ' a sum above 65535 would throw and end in the Catch.
                        nHeaderMixed_Worked = CUShort(nHeaderMixed_Worked + 1)

                        dataDXCClist.Rows(nEntity - 1).Cells(1).Value = "Worked"
                        ' WorkedColor is stored as text. Val parses it and CInt gives the ARGB
                        ' integer for FromArgb. Text with no leading number gives 0, which is
                        ' fully transparent black.
                        dataDXCClist.Rows(nEntity - 1).Cells(1).Style.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))

                    Case enumStatus.STATUS_Confirmed

                        ' Counted as worked as well as confirmed, keeping the worked total at or
                        ' above the confirmed total.
                        nHeaderMixed_Worked = CUShort(nHeaderMixed_Worked + 1)
                        nHeaderMixed_Confirmed = CUShort(nHeaderMixed_Confirmed + 1)

                        dataDXCClist.Rows(nEntity - 1).Cells(1).Value = "Confirmed"
                        dataDXCClist.Rows(nEntity - 1).Cells(1).Style.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))

                End Select

                'plot CW box
                If DXCCcounts(nEntity, SelectedBand, enumMode.MODE_CW, enumStatus.STATUS_Confirmed) > 0 Then
                    ' Same precedence as the Mixed column: confirmed adds to both CW counters,
                    ' worked only to the worked counter.
                    nHeaderCW_Worked = CUShort(nHeaderCW_Worked + 1)
                    nHeaderCW_Confirmed = CUShort(nHeaderCW_Confirmed + 1)

                    dataDXCClist.Rows(nEntity - 1).Cells(2).Value = "Confirmed"
                    dataDXCClist.Rows(nEntity - 1).Cells(2).Style.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
                Else
                    If DXCCcounts(nEntity, SelectedBand, enumMode.MODE_CW, enumStatus.STATUS_Worked) > 0 Then
                        nHeaderCW_Worked = CUShort(nHeaderCW_Worked + 1)

                        dataDXCClist.Rows(nEntity - 1).Cells(2).Value = "Worked"
                        dataDXCClist.Rows(nEntity - 1).Cells(2).Style.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                    Else
                        dataDXCClist.Rows(nEntity - 1).Cells(2).Value = ""
                        dataDXCClist.Rows(nEntity - 1).Cells(2).Style.BackColor = System.Drawing.Color.White
                    End If
                End If

                'plot PHONE box
                If DXCCcounts(nEntity, SelectedBand, enumMode.MODE_Phone, enumStatus.STATUS_Confirmed) > 0 Then
                    ' Phone follows the same rule, writing to column 3.
                    nHeaderPhone_Worked = CUShort(nHeaderPhone_Worked + 1)
                    nHeaderPhone_Confirmed = CUShort(nHeaderPhone_Confirmed + 1)

                    dataDXCClist.Rows(nEntity - 1).Cells(3).Value = "Confirmed"
                    dataDXCClist.Rows(nEntity - 1).Cells(3).Style.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
                Else
                    If DXCCcounts(nEntity, SelectedBand, enumMode.MODE_Phone, enumStatus.STATUS_Worked) > 0 Then
                        nHeaderPhone_Worked = CUShort(nHeaderPhone_Worked + 1)

                        dataDXCClist.Rows(nEntity - 1).Cells(3).Value = "Worked"
                        dataDXCClist.Rows(nEntity - 1).Cells(3).Style.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                    Else
                        dataDXCClist.Rows(nEntity - 1).Cells(3).Value = ""
                        dataDXCClist.Rows(nEntity - 1).Cells(3).Style.BackColor = System.Drawing.Color.White
                    End If
                End If

                'plot RTTY box
                If DXCCcounts(nEntity, SelectedBand, enumMode.MODE_RTTY, enumStatus.STATUS_Confirmed) > 0 Then
                    ' The RTTY column and bar are fed by the MODE_RTTY counts, where Digital is counted too.
                    nHeaderRTTY_Worked = CUShort(nHeaderRTTY_Worked + 1)
                    nHeaderRTTY_Confirmed = CUShort(nHeaderRTTY_Confirmed + 1)

                    dataDXCClist.Rows(nEntity - 1).Cells(4).Value = "Confirmed"
                    dataDXCClist.Rows(nEntity - 1).Cells(4).Style.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
                Else
                    If DXCCcounts(nEntity, SelectedBand, enumMode.MODE_RTTY, enumStatus.STATUS_Worked) > 0 Then
                        nHeaderRTTY_Worked = CUShort(nHeaderRTTY_Worked + 1)

                        dataDXCClist.Rows(nEntity - 1).Cells(4).Value = "Worked"
                        dataDXCClist.Rows(nEntity - 1).Cells(4).Style.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                    Else
                        dataDXCClist.Rows(nEntity - 1).Cells(4).Value = ""
                        dataDXCClist.Rows(nEntity - 1).Cells(4).Style.BackColor = System.Drawing.Color.White
                    End If
                End If
            Next nEntity

            ' nMode is used directly as the enumMode value. Column nMode + 1 therefore relies on
            ' enumMode numbering Mixed, CW, Phone and RTTY as 0 to 3.
            For nMode = enumMode.MODE_Mixed To enumMode.MODE_Full
                ' The header captions are read from entity index 0 of DXCCcounts, not from the
                ' counters summed above. The number becomes the header text by implicit
                ' conversion.
                dataChartWorked.Columns(nMode + 1).HeaderText = DXCCcounts(0, SelectedBand, nMode, enumStatus.STATUS_Worked)
                dataChartConfirmed.Columns(nMode + 1).HeaderText = DXCCcounts(0, SelectedBand, nMode, enumStatus.STATUS_Confirmed)
            Next

            'mode mixed--------------------------------------------------------------------------
            'draw a line through the 100 entity point to visually measure your progress 
            pnl100Mixed.Top = CInt(pnlMixed.Height - (100 * (pnlMixed.Height - 2)) / NrEntities - 3)

            pnlWorkedMixed.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
            pnlConfirmedMixed.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))

            ' The worked panel is shown only when some entities are worked but not confirmed. The
            ' confirmed panel is shown only when at least one entity is confirmed.
            pnlWorkedMixed.Visible = (nHeaderMixed_Worked > nHeaderMixed_Confirmed)
            pnlConfirmedMixed.Visible = (nHeaderMixed_Confirmed > 0)

            If nHeaderMixed_Confirmed > 0 Then
                pnlConfirmedMixed.Left = 1
                pnlConfirmedMixed.Width = pnlMixed.Width - 2
                ' The bar uses the panel height minus a 1-pixel margin at top and bottom as the
                ' full scale for NrEntities. Example: 100 confirmed, height 302, 340 entities: 100
                ' * 300 / 340 = 88.2, giving Height 88 and Top 302 - 88 - 1 = 213.
                pnlConfirmedMixed.Height = CInt(nHeaderMixed_Confirmed * (pnlMixed.Height - 2) / NrEntities)
                pnlConfirmedMixed.Top = pnlMixed.Height - pnlConfirmedMixed.Height - 1
            End If

            If nHeaderMixed_Worked > nHeaderMixed_Confirmed Then
                pnlWorkedMixed.Left = 1
                pnlWorkedMixed.Width = pnlMixed.Width - 2
                ' Only the worked-not-confirmed part is drawn here. Example continued with 150
                ' worked: 50 * 300 / 340 = 44.1 gives Height 44.
                pnlWorkedMixed.Height = CInt((nHeaderMixed_Worked - nHeaderMixed_Confirmed) * (pnlMixed.Height - 2) / NrEntities)

                ' With nothing confirmed, the worked part sits on the bottom margin. Otherwise it
                ' is stacked directly above the confirmed part. In the example its Top is 213 - 44
                ' = 169.
                If nHeaderMixed_Confirmed = 0 Then
                    pnlWorkedMixed.Top = pnlMixed.Height - pnlWorkedMixed.Height - 1
                Else
                    pnlWorkedMixed.Top = pnlConfirmedMixed.Top - pnlWorkedMixed.Height
                End If
            End If

            ' The header turns to the confirmed color only above 100 confirmed; exactly 100 still
            ' shows the worked color. Otherwise any worked entity gives the worked color, and none
            ' gives the needed color.
            If nHeaderMixed_Confirmed > 100 Then
                pnlHeaderMixed.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
            Else
                If nHeaderMixed_Worked > 0 Then
                    pnlHeaderMixed.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                Else
                    pnlHeaderMixed.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.NeededColor)))
                End If
            End If

            'mode CW------------------------------------------------------------------------------------
            'draw a line through the 100 entity point to visually measure your progress
            pnl100CW.Top = CInt(pnlCW.Height - (100 * (pnlCW.Height - 2)) / NrEntities - 3)

            pnlWorkedCW.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
            pnlConfirmedCW.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))

            pnlWorkedCW.Visible = (nHeaderCW_Worked > nHeaderCW_Confirmed)
            pnlConfirmedCW.Visible = (nHeaderCW_Confirmed > 0)

            If nHeaderCW_Confirmed > 0 Then
                pnlConfirmedCW.Left = 1
                pnlConfirmedCW.Width = pnlCW.Width - 2
                pnlConfirmedCW.Height = CInt(nHeaderCW_Confirmed * (pnlCW.Height - 2) / NrEntities)
                pnlConfirmedCW.Top = pnlCW.Height - pnlConfirmedCW.Height - 1
            End If

            If nHeaderCW_Worked > nHeaderCW_Confirmed Then
                pnlWorkedCW.Left = 1
                pnlWorkedCW.Width = pnlCW.Width - 2
                pnlWorkedCW.Height = CInt((nHeaderCW_Worked - nHeaderCW_Confirmed) * (pnlCW.Height - 2) / NrEntities)

                If nHeaderCW_Confirmed = 0 Then
                    pnlWorkedCW.Top = pnlCW.Height - pnlWorkedCW.Height - 1
                Else
                    pnlWorkedCW.Top = pnlConfirmedCW.Top - pnlWorkedCW.Height
                End If
            End If

            If nHeaderCW_Confirmed > 100 Then
                pnlHeaderCW.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
            Else
                If nHeaderCW_Worked > 0 Then
                    pnlHeaderCW.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                Else
                    pnlHeaderCW.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.NeededColor)))
                End If
            End If

            'mode PHONE------------------------------------------------------------------------------------
            'draw a line through the 100 entity point to visually measure your progress
            pnl100Phone.Top = CInt(pnlPhone.Height - (100 * (pnlPhone.Height - 2)) / NrEntities - 3)

            pnlWorkedPhone.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
            pnlConfirmedPhone.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))

            pnlWorkedPhone.Visible = (nHeaderPhone_Worked > nHeaderPhone_Confirmed)
            pnlConfirmedPhone.Visible = (nHeaderPhone_Confirmed > 0)

            If nHeaderPhone_Confirmed > 0 Then
                pnlConfirmedPhone.Left = 1
                pnlConfirmedPhone.Width = pnlPhone.Width - 2
                pnlConfirmedPhone.Height = CInt(nHeaderPhone_Confirmed * (pnlPhone.Height - 2) / NrEntities)
                pnlConfirmedPhone.Top = pnlPhone.Height - pnlConfirmedPhone.Height - 1
            End If

            If nHeaderPhone_Worked > nHeaderPhone_Confirmed Then
                pnlWorkedPhone.Left = 1
                pnlWorkedPhone.Width = pnlPhone.Width - 2
                pnlWorkedPhone.Height = CInt((nHeaderPhone_Worked - nHeaderPhone_Confirmed) * (pnlPhone.Height - 2) / NrEntities)

                If nHeaderPhone_Confirmed = 0 Then
                    pnlWorkedPhone.Top = pnlPhone.Height - pnlWorkedPhone.Height - 1
                Else
                    pnlWorkedPhone.Top = pnlConfirmedPhone.Top - pnlWorkedPhone.Height
                End If
            End If

            If nHeaderPhone_Confirmed > 100 Then
                pnlHeaderPhone.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
            Else
                If nHeaderPhone_Worked > 0 Then
                    pnlHeaderPhone.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                Else
                    pnlHeaderPhone.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.NeededColor)))
                End If
            End If

            'mode RTTY------------------------------------------------------------------------------------
            'draw a line through the 100 entity point to visually measure your progress
            pnl100RTTY.Top = CInt(pnlRTTY.Height - (100 * (pnlRTTY.Height - 2)) / NrEntities - 3)

            pnlWorkedRTTY.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
            pnlConfirmedRTTY.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))

            pnlWorkedRTTY.Visible = (nHeaderRTTY_Worked > nHeaderRTTY_Confirmed)
            pnlConfirmedRTTY.Visible = (nHeaderRTTY_Confirmed > 0)

            If nHeaderRTTY_Confirmed > 0 Then
                pnlConfirmedRTTY.Left = 1
                pnlConfirmedRTTY.Width = pnlRTTY.Width - 2
                pnlConfirmedRTTY.Height = CInt(nHeaderRTTY_Confirmed * (pnlRTTY.Height - 2) / NrEntities)
                pnlConfirmedRTTY.Top = pnlRTTY.Height - pnlConfirmedRTTY.Height - 1
            End If

            If nHeaderRTTY_Worked > nHeaderRTTY_Confirmed Then
                pnlWorkedRTTY.Left = 1
                pnlWorkedRTTY.Width = pnlRTTY.Width - 2
                pnlWorkedRTTY.Height = CInt((nHeaderRTTY_Worked - nHeaderRTTY_Confirmed) * (pnlRTTY.Height - 2) / NrEntities)

                If nHeaderRTTY_Confirmed = 0 Then
                    pnlWorkedRTTY.Top = pnlRTTY.Height - pnlWorkedRTTY.Height - 1
                Else
                    pnlWorkedRTTY.Top = pnlConfirmedRTTY.Top - pnlWorkedRTTY.Height
                End If
            End If

            If nHeaderRTTY_Confirmed > 100 Then
                pnlHeaderRTTY.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
            Else
                If nHeaderRTTY_Worked > 0 Then
                    pnlHeaderRTTY.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                Else
                    pnlHeaderRTTY.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.NeededColor)))
                End If
            End If

        Catch ex As Exception
            LogException(ex, False)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub

    ''' <summary>
    ''' Repaints the states map on the gMap surface, colors each state and its label by its status
    ''' for the selected band and mode, and draws fixed boxes for Alaska and Hawaii. It then counts
    ''' worked and confirmed states and sizes a progress bar scaled to 50.
    ''' </summary>
    Private Sub PlotStates()

        Dim Index As Short
        Dim ColorAK As Color
        Dim ColorHI As Color
        Dim NrWorked As Byte
        Dim NrConfirmed As Byte
        Dim nMap As Short

        Try
            NrWorked = 0
            NrConfirmed = 0
            picMap.BackColor = System.Drawing.Color.Wheat
            ' Clearing with the new background erases everything drawn on the previous call before
            ' the border and states are painted again.
            gMap.Clear(picMap.BackColor)

            'plot the border around the image------------------------------------------------------------------------------------------------------
            Dim penBorder As New Pen(System.Drawing.Color.Black, 3)
            ' The 3-pixel pen is centered on a rectangle inset by 2 pixels, so the whole border
            ' stays inside the picture.
            gMap.DrawRectangle(penBorder, 2, 2, picMap.Width - 4, picMap.Height - 4)
            penBorder.Dispose()

            ' Each state index is used directly as the first index into WASstatus and as the label
            ' index passed to SetStateLabelColor.
            For Index = 0 To StateData.Length - 1
                Select Case WASstatus(Index, SelectedBand, SelectedMode)
                    Case enumStatus.STATUS_Needed
                        StateData(Index).MapColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.NeededColor)))
                        SetStateLabelColor(Index, System.Drawing.Color.FromArgb(CInt(Val(SetupData.NeededColor))))
                    Case enumStatus.STATUS_Worked
                        ' The counters are Bytes and hold up to 255. Confirmed states also count
                        ' as worked, so worked never falls below confirmed.
                        NrWorked = CByte(NrWorked + 1)
                        StateData(Index).MapColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                        SetStateLabelColor(Index, System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor))))
                    Case enumStatus.STATUS_Confirmed
                        NrWorked = CByte(NrWorked + 1)
                        NrConfirmed = CByte(NrConfirmed + 1)
                        StateData(Index).MapColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
                        SetStateLabelColor(Index, System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor))))
                End Select

                ' DC is drawn in Maryland's color instead of its own status color.
                If StateData(Index).Abbrev = "DC" Then
                    DrawMap(nMap, StateData(GetStateNr("MD")).MapColor)
                Else
                    DrawMap(nMap, StateData(Index).MapColor)
                End If
            Next Index

            ' After the status pass, DC's MapColor is overwritten with Maryland's, so the per-map
            ' pass below draws DC in Maryland's color.
            StateData(GetStateNr("DC")).MapColor = StateData(GetStateNr("MD")).MapColor

            For nMap = 0 To NrMaps - 1
                ' MapData.StateNr is 1-based and StateData is 0-based, hence the - 1. Each map
                ' shape is drawn in the color of the state it belongs to.
                Index = MapData(nMap).StateNr - 1
                DrawMap(nMap, StateData(Index).MapColor)
            Next nMap

            ' Alaska gets a labelled box at fixed pixel positions instead of a map shape. Its
            ' label shares the same color.
            Select Case WASstatus(GetStateNr("AK"), SelectedBand, SelectedMode)
                Case enumStatus.STATUS_Needed
                    ColorAK = System.Drawing.Color.FromArgb(CInt(Val(SetupData.NeededColor)))
                Case enumStatus.STATUS_Worked
                    ColorAK = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                Case enumStatus.STATUS_Confirmed
                    ColorAK = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
            End Select
            Dim cBrushAK As New SolidBrush(ColorAK)
            ' The box is 112 by 34 pixels at (20, 300). The Hawaii box below starts at y 340,
            ' which leaves a 6-pixel gap between them.
            gMap.FillRectangle(cBrushAK, 20, 300, 112, 34)
            cBrushAK.Dispose()
            gMap.DrawRectangle(Pens.Black, 20, 300, 112, 34)
            Dim fnt As New Font("Arial", 16, FontStyle.Bold)
            gMap.DrawString("Alaska", fnt, Brushes.Black, 38, 305)
            fnt.Dispose()
            lblAK.BackColor = ColorAK

            ' Hawaii uses the same status-to-color rule and a box of the same size.
            Select Case WASstatus(GetStateNr("HI"), SelectedBand, SelectedMode)
                Case enumStatus.STATUS_Needed
                    ColorHI = System.Drawing.Color.FromArgb(CInt(Val(SetupData.NeededColor)))
                Case enumStatus.STATUS_Worked
                    ColorHI = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
                Case enumStatus.STATUS_Confirmed
                    ColorHI = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))
            End Select
            Dim cBrushHI As New SolidBrush(ColorHI)
            gMap.FillRectangle(cBrushHI, 20, 340, 112, 34)
            cBrushHI.Dispose()
            gMap.DrawRectangle(Pens.Black, 20, 340, 112, 34)
            Dim fntHI As New Font("Arial", 16, FontStyle.Bold)
            gMap.DrawString("Hawaii", fntHI, Brushes.Black, 38, 345)
            fntHI.Dispose()
            lblHI.BackColor = ColorHI

            ' Refresh runs after all drawing on gMap so the picture repaints once with the
            ' finished map.
            picMap.Refresh()
            lblWorked.Text = "Worked = " & NrWorked
            lblConfirmed.Text = "Confirmed = " & NrConfirmed

            pnlWorkedWAS.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.WorkedColor)))
            pnlConfirmedWAS.BackColor = System.Drawing.Color.FromArgb(CInt(Val(SetupData.ConfirmedColor)))

            pnlWorkedWAS.Visible = (NrWorked > NrConfirmed)
            pnlConfirmedWAS.Visible = (NrConfirmed > 0)

            If NrConfirmed > 0 Then
                pnlConfirmedWAS.Left = 1
                pnlConfirmedWAS.Width = pnlProgress.Width - 2
                ' The scale is 50 states over the panel height minus 2. Example: height 202 and 25
                ' confirmed: 25 * 200 / 50 = 100 pixels, with Top 202 - 100 - 1 = 101.
                pnlConfirmedWAS.Height = CInt(NrConfirmed * (pnlProgress.Height - 2) / 50)
                pnlConfirmedWAS.Top = pnlProgress.Height - pnlConfirmedWAS.Height - 1
            End If

            If NrWorked > NrConfirmed Then
                pnlWorkedWAS.Left = 1
                pnlWorkedWAS.Width = pnlProgress.Width - 2
                pnlWorkedWAS.Height = CInt((NrWorked - NrConfirmed) * (pnlProgress.Height - 2) / 50)

                ' As with the DXCC bars, the worked part stacks on top of the confirmed part, or
                ' sits on the bottom margin when nothing is confirmed.
                If NrConfirmed = 0 Then
                    pnlWorkedWAS.Top = pnlProgress.Height - pnlWorkedWAS.Height - 1
                Else
                    pnlWorkedWAS.Top = pnlConfirmedWAS.Top - pnlWorkedWAS.Height
                End If
            End If

        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub
#End Region

#Region "Non-Plott-Functions"
    ''' <summary>
    ''' Resolves a state given as text to its number and forwards it to the numeric overload of
    ''' SetStateLabelColor.
    ''' </summary>
    Private Sub SetStateLabelColor(StateStr As String, NewColor As Color)

        Dim StateNr As Byte
        Dim nState As Integer

        Try
            ' If no name matches, this start value is kept and NO_STATE is passed on unchanged.
            StateNr = NO_STATE

            ' A value that is two characters long after trimming is treated as an abbreviation and
            ' looked up with GetStateNr. Any other length is matched against the full state names.
            If Len(Trim(StateStr)) = 2 Then
                StateNr = GetStateNr(StateStr)
            Else
                For nState = 0 To StateData.Length - 1
                    ' Under Option Compare Text this match ignores case, and the first matching
                    ' state wins.
                    If StateData(nState).StateName = StateStr Then
                        StateNr = CByte(nState)
                        Exit For
                    End If
                Next nState
            End If

            ' Whatever was found, or NO_STATE, is converted to Short so the numeric overload is
            ' chosen and not this one again.
            SetStateLabelColor(CShort(StateNr), NewColor)

        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub
#End Region

End Class

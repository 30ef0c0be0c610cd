' Tallies per-entity DXCC progress from the loaded log and draws the Challenge summary cell.
' GetDXCCcounts rebuilds two form-level arrays on every call. DXCCstatus holds each entity's best
' status per band and mode. DXCCcounts holds 0/1 worked and confirmed flags per entity, and row 0
' is then filled with totals across entities. PlotChallengeCell only reads ChallengeWorked and
' ChallengeConfirmed and colours its panel from them. Both methods log any exception, set
' AbortProgram and call ExitProgram.
Imports System.Math

Partial Public Class frmAwardStatistics
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' DeletedOkay is passed to DeletedStatusOK for each record. eQSLokay chooses which
    ''' confirmation methods may raise a contact to Confirmed.
    ''' </summary>
    Private Sub GetDXCCcounts(ByVal DeletedOkay As Boolean,
                              ByVal eQSLokay As Boolean) 'Tabulate totals of Worked, Confirmed, etc. in counters

        Dim RecNr As UInt16
        Dim Band As enumBand
        Dim Mode As enumMode
        Dim Status As enumStatus

        Dim I As Integer
        Dim J As Integer

        Try

            ' ReDim without Preserve zeroes both arrays, so each call starts from scratch and does
            ' not add to earlier tallies.
            ReDim DXCCstatus(NrEntities, enumBand.BAND_All, enumMode.MODE_Full)
            ReDim DXCCcounts(NrEntities, enumBand.BAND_All, enumMode.MODE_Full, enumStatus.STATUS_Confirmed) 'for band and mode

            Dim RecMethod As enumMethod
            For I = 0 To LogData.Length - 1

                Band = LogData(I).Band
                Mode = LogData(I).Mode

                ' Digital contacts are tallied under RTTY, so the two share the same cells.
                If Mode = enumMode.MODE_Digital Then Mode = enumMode.MODE_RTTY

                ' Reset for each record, so no status carries over from the previous contact.
                Status = enumStatus.STATUS_Worked

                RecNr = GetDXCCrecordNr(LogData(I).Entity)
                ' An unknown entity (NO_ENTITY) is skipped and counts nowhere.
                If RecNr <> NO_ENTITY Then

                    If DeletedStatusOK(DeletedOkay, RecNr) Then 'Don't include any deleted things

                        If (Band <> enumBand.BAND_None) And (Mode <> enumMode.MODE_None) Then

                            ' Status is raised with Math.Max over enum values, so the
                            ' highest-numbered status reported by any counted method wins. With
                            ' eQSLokay, only methods ticked in SelectedMethod count. Without it,
                            ' Any, Electronic and eQSL are ignored, and every other method counts
                            ' whether it is selected or not.
                            For RecMethod = enumMethod.Any To enumMethod.eQSL
                                If eQSLokay Then
                                    If SelectedMethod(RecMethod) Then Status = CType(Math.Max(LogData(I).Status(RecMethod), Status), enumStatus)
                                Else
                                    Select Case RecMethod
                                        Case enumMethod.Any, enumMethod.Electronic, enumMethod.eQSL
                                            'do nothing
                                        Case Else
                                            Status = CType(Math.Max(LogData(I).Status(RecMethod), Status), enumStatus)
                                    End Select
                                End If
                            Next

                            ' Each contact updates four views of its entity: any band in mixed
                            ' mode, any band in its mode, its band in mixed mode, and its exact
                            ' band and mode. Max keeps the best status seen across all of that
                            ' entity's contacts.
                            DXCCstatus(RecNr, enumBand.BAND_Any, enumMode.MODE_Mixed) = CType(Math.Max(DXCCstatus(RecNr, enumBand.BAND_Any, enumMode.MODE_Mixed), Status), enumStatus)
                            DXCCstatus(RecNr, enumBand.BAND_Any, Mode) = CType(Math.Max(DXCCstatus(RecNr, enumBand.BAND_Any, Mode), Status), enumStatus)
                            DXCCstatus(RecNr, Band, enumMode.MODE_Mixed) = CType(Math.Max(DXCCstatus(RecNr, Band, enumMode.MODE_Mixed), Status), enumStatus)
                            DXCCstatus(RecNr, Band, Mode) = CType(Math.Max(DXCCstatus(RecNr, Band, Mode), Status), enumStatus)
                            ' Flags are set to 1, not added, so an entity counts once per cell
                            ' however many contacts it has.
                            DXCCcounts(RecNr, Band, Mode, enumStatus.STATUS_Worked) = 1 'total

                            DXCCcounts(RecNr, Band, enumMode.MODE_Mixed, enumStatus.STATUS_Worked) = 1
                            DXCCcounts(RecNr, enumBand.BAND_Any, Mode, enumStatus.STATUS_Worked) = 1
                            DXCCcounts(RecNr, enumBand.BAND_Any, enumMode.MODE_Mixed, enumStatus.STATUS_Worked) = 1

                            ' Confirmed flags are set only where worked flags were just set, so in
                            ' any cell the confirmed flag never exceeds the worked flag.
                            If Status = enumStatus.STATUS_Confirmed Then
                                DXCCcounts(RecNr, Band, Mode, enumStatus.STATUS_Confirmed) = 1 'confirmed totals

                                DXCCcounts(RecNr, Band, enumMode.MODE_Mixed, enumStatus.STATUS_Confirmed) = 1
                                DXCCcounts(RecNr, enumBand.BAND_Any, Mode, enumStatus.STATUS_Confirmed) = 1
                                DXCCcounts(RecNr, enumBand.BAND_Any, enumMode.MODE_Mixed, enumStatus.STATUS_Confirmed) = 1

                            End If
                        End If
                    End If
                End If

            Next I

            ' Row 0 is the accumulator, and summing rows 1 to NrEntities into it gives entity
            ' counts per cell. Example: one entity worked and confirmed on a band and mode, plus
            ' another only worked there, gives row 0 worked 2 and confirmed 1 for that cell.
            For J = 1 To NrEntities
                For Band = enumBand.BAND_Any To enumBand.BAND_All
                    For Mode = enumMode.MODE_Mixed To enumMode.MODE_Full
                        DXCCcounts(0, Band, Mode, enumStatus.STATUS_Worked) = DXCCcounts(0, Band, Mode, enumStatus.STATUS_Worked) + DXCCcounts(J, Band, Mode, enumStatus.STATUS_Worked)
                        DXCCcounts(0, Band, Mode, enumStatus.STATUS_Confirmed) = DXCCcounts(0, Band, Mode, enumStatus.STATUS_Confirmed) + DXCCcounts(J, Band, Mode, enumStatus.STATUS_Confirmed)
                    Next Mode
                Next Band
            Next J

        Catch ex As Exception
            LogException(ex, False)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub


    ''' <summary>
    ''' Shows the challenge totals with thousands separators and colours the panel. It uses the
    ''' needed colour when nothing is worked, the worked colour below 1000 confirmed, and the
    ''' confirmed colour from 1000 up. Example: 1200 worked and 950 confirmed shows the worked
    ''' colour.
    ''' </summary>
    Private Sub PlotChallengeCell()

        Try
            lblChallenge.Text = Format(ChallengeWorked, "#,##0") & " Worked -- " & Format(ChallengeConfirmed, "#,##0") & " Confirmed"

            If ChallengeWorked = 0 Then
                pnlChallenge.BackColor = ChartNeededColor
            ElseIf ChallengeConfirmed < 1000 Then
                pnlChallenge.BackColor = ChartWorkedColor
            Else
                pnlChallenge.BackColor = ChartConfirmedColor
            End If

        Catch ex As Exception
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub

End Class

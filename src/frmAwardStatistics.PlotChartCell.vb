Option Compare Text

Imports System.Math
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

#Region "Chart Cell Plotting Routine"
    ''' <summary>
    ''' Fills one band/mode cell of the award chart: the background colour of its panel and the text
    ''' of its Worked and Confirmed labels. B chooses the band and M the mode. Each is compared with
    ''' enum members and also converted with CInt to index DXCCcounts. The enum numbering and the
    ''' bounds of DXCCcounts therefore have to agree. An index outside the array throws, and the
    ''' Catch below then ends the program. A B or M value that matches no Case passes through both
    ''' Select blocks and leaves every control unchanged, without raising an error.
    ''' </summary>
    Private Sub PlotChartCell(ByVal M As Object, ByVal B As Object, ByVal S As Object)
        ' Every failure below reaches the Catch. That includes a control lookup that leaves a
        ' reference as Nothing, a conversion in CInt that fails, and an index outside DXCCcounts.
        ' None of these is handled locally.
        Try
            ' Mode and Band are assigned only inside a matching Case and used only within that
            ' Case. When no Case matches, they stay unassigned and are never read.
            Dim Mode As String
            ' Band is assigned once, by whichever outer Case matches, before any inner Case builds
            ' a name. All three lookups in the chosen inner block read it, so the panel and its
            ' two labels always share the same band fragment.
            Dim Band As String
            ' The three control references start as Nothing. GetLabel is given myParent, so
            ' GetPanel has to run before either label lookup. If a lookup leaves any reference as
            ' Nothing, the first BackColor or Text assignment on it throws.
            Dim myParent As Control = Nothing
            ' myWorked receives the control found for the Worked name and is only ever written
            ' through its Text property. It is declared as Control rather than Label, so this
            ' method does not check what kind of control the lookup returned.
            Dim myWorked As Control = Nothing
            ' myConfirmed is filled by the third lookup of each block. It ends up showing the
            ' confirmed count, the literal "0" for a needed cell, or an empty string for the one
            ' grey cell.
            Dim myConfirmed As Control = Nothing
            ' ErrMsg starts empty on every call and is handed to GetPanel and then to both
            ' GetLabel calls for the same cell. No value in it survives from one cell to the next.
            Dim ErrMsg As String = ""

            ' The outer Select picks the band and sets the band part of the control names. The
            ' inner Select picks the mode. Each inner Case repeats the lookup and the three-way
            ' colouring in full. A change to the colour rule or to the threshold of 100 has to be
            ' made in every block, which is every band/mode pair except 30 m phone.
            Select Case B
                ' The BAND_Any cells read their counts directly from DXCCcounts at CInt(BAND_Any),
                ' the same way the single bands do. This method does not add up the band cells to
                ' get these figures.
                Case enumBand.BAND_Any
                    ' The band part of the name is "AnyBand", not the enum member name. The
                    ' controls for this row are therefore pnlMixedAnyBand, lblCWAnyBandWorked,
                    ' lblRTTYAnyBandConfirmed and so on.
                    Band = "AnyBand"
                    ' Only four modes are handled: Mixed, CW, Phone and RTTY. This is true on
                    ' every band. Any other M value matches no Case, so no control is touched and
                    ' no exception is raised.
                    Select Case M
                        ' B and M are declared as Object, so each Case comparison is made at run
                        ' time against the enum member. The same M value later becomes CInt(M),
                        ' the third DXCCcounts index, so the Case chosen and the column read
                        ' always come from one value.
                        Case enumMode.MODE_Mixed
                            ' Mode is the middle fragment of every name built in this block.
                            ' Editing the literal renames the panel and both labels looked up at
                            ' once, so the form's control names must be edited to match.
                            Mode = "Mixed"
                            ' Control names are built as prefix, then Mode, then Band, then an
                            ' optional suffix. For M = MODE_Mixed and B = BAND_Any this gives
                            ' pnlMixedAnyBand, lblMixedAnyBandWorked and lblMixedAnyBandConfirmed.
                            ' These strings are the names looked up, so they and the form's
                            ' control names have to stay in step.
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' The order of the tests decides the colour. The worked count is
                            ' tested first. If it is zero the cell is needed, whatever the
                            ' confirmed count. Only after that is the confirmed count compared with
                            ' 100. Examples: worked 0 gives needed. Worked 140 with confirmed 99
                            ' gives the worked colour. Worked 140 with confirmed 100 gives the
                            ' confirmed colour. With the tests swapped, a cell with confirmed 100
                            ' and worked 0 would be painted as confirmed instead of needed.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                ' The method only picks which of ChartNeededColor,
                                ' ChartWorkedColor and ChartConfirmedColor to apply. The colours
                                ' themselves are held outside this method, so a change of colour
                                ' needs no change here.
                                myParent.BackColor = ChartNeededColor
                                ' The needed branch writes the literal "0" to both labels instead
                                ' of reading the array. The confirmed count is not read here, so a
                                ' nonzero confirmed count paired with zero worked is shown as 0.
                                myWorked.Text = "0"
                                ' Both labels are written on every call. A cell whose worked count
                                ' falls back to zero therefore loses the figures it showed on an
                                ' earlier call instead of keeping stale numbers.
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                ' This branch is reached only when the worked count is not zero.
                                ' Example: worked 45 and confirmed 30 fail the first test, since
                                ' 45 is not 0, and pass the second, since 30 is below 100. The
                                ' panel takes ChartWorkedColor and the labels read 45 and 30.
                                myParent.BackColor = ChartWorkedColor
                                ' The worked count feeds the Worked label and the confirmed count
                                ' the Confirmed label. The same two counts also drive the colour test.
                                ' Moving either count to another slot means changing the test and
                                ' both label assignments, in every block that reads DXCCcounts.
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                ' CStr turns the stored count into text, and this code adds no
                                ' padding or grouping. A worked count below zero, such as -1, is
                                ' also not equal to 0, so it passes the first test and is shown as
                                ' -1 here.
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                ' This branch is reached only when worked is nonzero and confirmed
                                ' is 100 or more. Exactly 100 lands here because the test above
                                ' uses strictly less than. For example, worked 130 with confirmed
                                ' 100 shows 130 and 100 on ChartConfirmedColor.
                                myParent.BackColor = ChartConfirmedColor
                                ' The confirmed branch writes the labels exactly as the worked
                                ' branch does, and only the BackColor assignment differs. Crossing
                                ' the threshold of 100 changes the colour of a cell but not the
                                ' way its numbers are shown.
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                ' Each count is read from DXCCcounts again at the point of use
                                ' instead of being kept in a local variable. Every read in a block
                                ' uses the same four indexes, so the colour tests and the labels
                                ' address the same elements.
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        ' Example for CW on the any-band row: worked 260 with confirmed 240 paints
                        ' pnlCWAnyBand in ChartConfirmedColor and shows 260 and 240.
                        Case enumMode.MODE_CW
                            ' With Mode set to "CW" and Band still "AnyBand", the names built
                            ' below are pnlCWAnyBand, lblCWAnyBandWorked and
                            ' lblCWAnyBandConfirmed.
                            Mode = "CW"
                            ' Only one inner Case runs per call. A call that matches a Case
                            ' therefore makes one panel lookup and two label lookups, and all
                            ' three share the single ErrMsg string declared at the top.
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' The worked test reads DXCCcounts(0, CInt(BAND_Any), CInt(MODE_CW),
                            ' STATUS_Worked). No test here compares the confirmed count with the
                            ' worked count. Worked 5 with confirmed 150 passes this test and lands
                            ' in the confirmed branch, showing 5 and 150.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                ' A worked cell whose confirmed count is 0 also shows 0 in this
                                ' label, through CStr. Only the panel colour tells such a cell
                                ' apart from a needed one.
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                ' Worked 1 with confirmed 0 is the smallest input that leaves the
                                ' needed colour. It gives ChartWorkedColor with labels 1 and 0.
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        ' Example for phone on the any-band row: worked 90 with confirmed 40
                        ' paints pnlPhoneAnyBand in ChartWorkedColor and shows 90 and 40.
                        Case enumMode.MODE_Phone
                            ' Mode "Phone" on the any-band row builds pnlPhoneAnyBand and its two
                            ' labels. Unlike phone on 30 m, this cell reads DXCCcounts and goes
                            ' through the three-way test.
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for phone on the any-band row: worked 100 with confirmed 100
                            ' passes the worked test and fails the less-than test. It is shown on
                            ' ChartConfirmedColor as 100 and 100.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        ' Example for RTTY on the any-band row: worked 0 paints pnlRTTYAnyBand in
                        ' ChartNeededColor and shows 0 and 0. The confirmed count is not consulted
                        ' in that case.
                        Case enumMode.MODE_RTTY
                            ' RTTY is the fourth mode handled. The enumMode member it matches is
                            ' used directly as the third index through CInt(M), so that member's
                            ' value must also lie within the bounds of DXCCcounts.
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for RTTY on the any-band row: worked 320 with confirmed 99.
                            ' 320 is not zero and 99 is below 100, so the worked colour is used
                            ' and the labels read 320 and 99.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' The band part of the name is "160m". For M = MODE_CW the controls looked up are
                ' pnlCW160m, lblCW160mWorked and lblCW160mConfirmed. All four modes on this band
                ' use the standard colouring.
                Case enumBand.BAND_160m
                    ' The slice read for this band is CInt(BAND_160m), the value enumBand gives
                    ' the member. The position of this Case within the Select has no effect on
                    ' which part of DXCCcounts is read.
                    Band = "160m"
                    ' Each band repeats the four mode Cases. A mode handled in one band's inner
                    ' Select but left out of another's would leave that band's cell untouched
                    ' without any error, so the mode lists in the band blocks have to be kept
                    ' matching.
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            ' The names built here are pnlMixed160m, lblMixed160mWorked and
                            ' lblMixed160mConfirmed.
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 160 m mixed: worked 3 with confirmed 0. 3 is not zero
                            ' and 0 is below 100, so the result is ChartWorkedColor with labels 3
                            ' and 0.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 160 m CW: worked 0 with confirmed 0 takes the needed
                            ' branch. The panel gets ChartNeededColor and both labels get the
                            ' literal "0".
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            ' Mode "Phone" on 160 m builds pnlPhone160m, lblPhone160mWorked and
                            ' lblPhone160mConfirmed. This phone cell is coloured from its counts,
                            ' not greyed.
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 160 m phone: worked 12 with confirmed 11 gives the
                            ' worked colour and the labels 12 and 11.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 160 m RTTY: worked 2 with confirmed 2. The confirmed
                            ' count equals the worked count but is far below 100, so the cell
                            ' shows ChartWorkedColor with 2 and 2.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' Example for 80 m phone: worked 210 and confirmed 185. pnlPhone80m becomes
                ' ChartConfirmedColor, lblPhone80mWorked shows 210 and lblPhone80mConfirmed shows
                ' 185.
                Case enumBand.BAND_80m
                    ' The 80 m cells read DXCCcounts at CInt(BAND_80m), and their names end in
                    ' "80m", for example pnlMixed80m.
                    Band = "80m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 80 m mixed: worked 250 with confirmed 99 still gives the
                            ' worked colour. Only the confirmed count is compared with 100, so a
                            ' large worked count alone never reaches ChartConfirmedColor.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            ' Mode "CW" with Band "80m" gives pnlCW80m, lblCW80mWorked and
                            ' lblCW80mConfirmed.
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 80 m CW: worked 0 with confirmed 0 gives
                            ' ChartNeededColor and 0 in both labels, without the confirmed count
                            ' being read.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 80 m RTTY: worked 64 with confirmed 100 gives
                            ' ChartConfirmedColor with labels 64 and 100, because 100 is not less
                            ' than 100.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' Example for 40 m RTTY: worked 75 with confirmed 60 paints pnlRTTY40m in
                ' ChartWorkedColor and shows 75 and 60. A confirmed count of 99 would still give
                ' the worked colour, because the threshold is 100.
                Case enumBand.BAND_40m
                    ' The 40 m row reads DXCCcounts at CInt(BAND_40m). Each of its four modes
                    ' follows the standard three-way colouring.
                    Band = "40m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 40 m mixed: worked 180 with confirmed 120 gives
                            ' ChartConfirmedColor with labels 180 and 120.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 40 m CW: worked 0 gives the needed colour. The ElseIf
                            ' that reads the confirmed slot is skipped entirely, so only one array
                            ' element is read for this cell.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 40 m phone: worked 100 with confirmed 0 gives
                            ' ChartWorkedColor with labels 100 and 0. A worked count of 100 alone
                            ' does not reach the confirmed colour.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' 30 m differs from the other bands only in its phone case. Mixed, CW and RTTY
                ' here read DXCCcounts and are coloured by the same three-way test as everywhere
                ' else.
                Case enumBand.BAND_30m
                    ' All four 30 m Cases still build their names and run the three lookups. Only
                    ' the phone Case differs in what it does with the controls it finds.
                    Band = "30m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 30 m mixed: worked 60 with confirmed 20 gives
                            ' ChartWorkedColor with labels 60 and 20. The mixed cell on this band
                            ' is coloured from its own counts even though the phone cell beside it
                            ' is grey.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 30 m CW: worked 110 with confirmed 105 gives
                            ' ChartConfirmedColor with labels 110 and 105.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            ' The phone Case on 30 m keeps the same Case value and name pattern as
                            ' the other bands. A caller passing MODE_Phone and BAND_30m makes the
                            ' same call as for any other cell, and the difference lies only in the
                            ' body below.
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' 30 m phone is the one not-applicable cell. It is painted a fixed
                            ' Gray instead of ChartNeededColor, ChartWorkedColor or
                            ' ChartConfirmedColor. DXCCcounts is never read for this band and
                            ' mode, so neither its worked nor its confirmed count can change
                            ' this cell. The three lookups
                            ' above still run, so pnlPhone30m, lblPhone30mWorked and
                            ' lblPhone30mConfirmed must still be found. If they are not, the
                            ' assignments below throw and the Catch ends the program.
                            myParent.BackColor = Drawing.Color.Gray
                            ' Both labels are set to an empty string, not to "0". This keeps the
                            ' not-applicable cell distinct from a needed cell, which always shows
                            ' 0 and 0.
                            myWorked.Text = ""
                            ' This Case uses no DXCCcounts index, so CInt(B) and CInt(M) are never
                            ' evaluated for 30 m phone, and no out-of-range index can arise from
                            ' this cell.
                            myConfirmed.Text = ""

                        ' On 30 m only phone is excluded. RTTY here reads its worked and
                        ' confirmed counts like any other cell, and can become needed, worked or
                        ' confirmed.
                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 30 m RTTY: worked 40 with confirmed 0 gives
                            ' ChartWorkedColor with labels 40 and 0.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' Example for 20 m mixed: worked 0 paints pnlMixed20m in ChartNeededColor and puts
                ' 0 in both labels, even if the confirmed count is nonzero.
                Case enumBand.BAND_20m
                    ' The 20 m row reads DXCCcounts at CInt(BAND_20m), and its names end in "20m",
                    ' for example pnlCW20m and lblRTTY20mWorked.
                    Band = "20m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 20 m CW: worked 275 with confirmed 260 gives
                            ' ChartConfirmedColor with labels 275 and 260.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 20 m phone: worked 150 with confirmed 100 gives
                            ' ChartConfirmedColor with labels 150 and 100. 100 fails the strict
                            ' less-than test, so the cell does not stay in the worked colour.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 20 m RTTY: worked 88 with confirmed 50 gives
                            ' ChartWorkedColor with labels 88 and 50.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' The band part of the name is "17m", giving names such as pnlMixed17m and
                ' lblPhone17mConfirmed. All four modes use the standard colouring.
                Case enumBand.BAND_17m
                    ' The 17 m row reads DXCCcounts at CInt(BAND_17m). The literal "17m" must
                    ' match the band part of the form's control names exactly as written here.
                    Band = "17m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 17 m mixed: worked 30 with confirmed 29 gives
                            ' ChartWorkedColor with labels 30 and 29.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 17 m CW: worked 0 gives ChartNeededColor with 0 and 0,
                            ' whatever value the confirmed slot holds.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 17 m phone: worked 140 with confirmed 130 gives
                            ' ChartConfirmedColor with labels 140 and 130.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 17 m RTTY: worked 9 with confirmed 9 gives
                            ' ChartWorkedColor with labels 9 and 9.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' The band part of the name is "15m". For example, worked 1 with confirmed 0 for
                ' CW paints pnlCW15m in ChartWorkedColor, because any nonzero worked count with
                ' fewer than 100 confirmed counts as worked.
                Case enumBand.BAND_15m
                    Band = "15m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 15 m mixed: worked 200 with confirmed 0 gives
                            ' ChartWorkedColor with labels 200 and 0.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 15 m phone: worked 0 gives ChartNeededColor, and both
                            ' labels get the literal "0" rather than a value read through CStr.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 15 m RTTY: worked 115 with confirmed 112 gives
                            ' ChartConfirmedColor with labels 115 and 112.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' The band part of the name is "12m", giving names such as pnlRTTY12m,
                ' lblRTTY12mWorked and lblRTTY12mConfirmed. All four modes use the standard
                ' colouring.
                Case enumBand.BAND_12m
                    ' The 12 m row reads DXCCcounts at CInt(BAND_12m). Only the band fragment and
                    ' the enum member differ from the blocks above.
                    Band = "12m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 12 m mixed: worked 77 with confirmed 76 gives
                            ' ChartWorkedColor with labels 77 and 76.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 12 m CW: worked 0 gives ChartNeededColor and 0 in both
                            ' labels.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 12 m phone: worked 105 with confirmed 100 gives
                            ' ChartConfirmedColor with labels 105 and 100.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 12 m RTTY: worked 14 with confirmed 3 gives
                            ' ChartWorkedColor with labels 14 and 3.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' The band part of the name is "10m". For example, worked 101 with confirmed 100
                ' for phone paints pnlPhone10m in ChartConfirmedColor.
                Case enumBand.BAND_10m
                    ' The 10 m row reads DXCCcounts at CInt(BAND_10m), and its names end in "10m".
                    Band = "10m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 10 m mixed: worked 0 gives ChartNeededColor with 0 and
                            ' 0.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 10 m CW: worked 190 with confirmed 99 gives
                            ' ChartWorkedColor with labels 190 and 99, one confirmed short of the
                            ' confirmed colour.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 10 m RTTY: worked 50 with confirmed 0 gives
                            ' ChartWorkedColor with labels 50 and 0.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' The band part of the name is "6m", giving names such as pnlMixed6m and
                ' lblCW6mWorked. All four modes use the standard colouring; this band has no grey
                ' cell.
                Case enumBand.BAND_6m
                    Band = "6m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            ' If GetPanel leaves myParent as Nothing, both GetLabel calls still
                            ' run with Nothing passed as the parent. Unless a lookup itself
                            ' throws, the first statement here to fail is the BackColor
                            ' assignment.
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 6 m mixed: worked 20 with confirmed 12 gives
                            ' ChartWorkedColor with labels 20 and 12.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 6 m CW: worked 0 gives ChartNeededColor and the literal
                            ' "0" in both labels.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 6 m phone: worked 103 with confirmed 101 gives
                            ' ChartConfirmedColor with labels 103 and 101.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 6 m RTTY: worked 6 with confirmed 0 gives
                            ' ChartWorkedColor with labels 6 and 0.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

                ' The band part of the name is "2m", giving names such as pnlPhone2m and
                ' lblRTTY2mConfirmed. All four modes use the standard colouring, reading
                ' DXCCcounts at CInt(BAND_2m).
                Case enumBand.BAND_2m
                    ' "2m" is the last band fragment in the outer Select. The names for this row
                    ' are built exactly as for the other bands.
                    Band = "2m"
                    Select Case M
                        Case enumMode.MODE_Mixed
                            Mode = "Mixed"
                            ' The panel lookup for each 2 m cell runs before the two label
                            ' lookups, and all three use the same Mode and Band strings.
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 2 m mixed: worked 0 gives ChartNeededColor with 0 and 0.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_CW
                            Mode = "CW"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 2 m CW: worked 4 with confirmed 1 gives ChartWorkedColor
                            ' with labels 4 and 1.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_Phone
                            Mode = "Phone"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 2 m phone: worked 11 with confirmed 0 gives
                            ' ChartWorkedColor with labels 11 and 0.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                        Case enumMode.MODE_RTTY
                            Mode = "RTTY"
                            GetPanel("pnl" & Mode & Band, myParent, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Worked", myParent, myWorked, ErrMsg)
                            GetLabel("lbl" & Mode & Band & "Confirmed", myParent, myConfirmed, ErrMsg)
                            ' Example for 2 m RTTY: worked 120 with confirmed 100 gives
                            ' ChartConfirmedColor with labels 120 and 100.
                            If DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked) = 0 Then
                                myParent.BackColor = ChartNeededColor
                                myWorked.Text = "0"
                                myConfirmed.Text = "0"
                            ElseIf DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed) < 100 Then
                                myParent.BackColor = ChartWorkedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            Else
                                myParent.BackColor = ChartConfirmedColor
                                myWorked.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Worked))
                                myConfirmed.Text = CStr(DXCCcounts(0, CInt(B), CInt(M), enumStatus.STATUS_Confirmed))
                            End If

                    End Select

            End Select

        Catch ex As Exception
            ' Any exception while filling a cell is treated as fatal. It is logged first, so the
            ' details are recorded before the program is shut down. A cell can be left
            ' half-updated at this point. For example, if myWorked was never found, BackColor has
            ' already been set but neither label has changed.
            LogException(ex, True)
            ' AbortProgram is set before ExitProgram is called, so it is already True while
            ' ExitProgram runs.
            AbortProgram = True
            ' The meaning of the False argument is not shown here. If ExitProgram returns instead
            ' of ending the process, control reaches End Try and PlotChartCell returns to its
            ' caller normally, with the cell possibly left part-filled.
            ExitProgram(False)

        End Try

    End Sub

#End Region

End Class

' Colors the per-state labels on the award statistics form. SetStateLabelColor takes a StateCode
' index, which is the same position the state holds in StateData, and sets the BackColor of the
' matching label. Because the enum ties each state abbreviation to a fixed index, a caller walking
' StateData by index can pass its loop counter straight through. Any exception raised while
' setting a color is treated as fatal rather than being returned to the caller.
Imports System.Data.OleDb
Imports Microsoft.Win32

Partial Public Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

#Region "Procedures"
    ''' <summary>
    ''' The StateData index of each state, in the order LoadMapData fills StateData.
    ''' </summary>
    Private Enum StateCode As Short
        ''' <summary>
        ''' The values run from 0 to 50 with no gaps, so they serve as array indexes. Inserting or
        ''' reordering a member would shift every later index, and with it the label that each index
        ''' colors.
        ''' </summary>
        AL = 0
        AZ = 1
        AR = 2
        CA = 3
        CO = 4
        CT = 5
        DE = 6
        FL = 7
        GA = 8
        ID = 9
        IL = 10
        ''' <summary>
        ''' IN, ME and OR are bracketed because they are Visual Basic keywords. The brackets only
        ''' escape the declaration, and the Select below still refers to StateCode.IN, StateCode.ME
        ''' and StateCode.OR.
        ''' </summary>
        [IN] = 11
        IA = 12
        KS = 13
        KY = 14
        LA = 15
        [ME] = 16
        MD = 17
        MA = 18
        MI = 19
        MN = 20
        MS = 21
        MO = 22
        MT = 23
        NE = 24
        NV = 25
        NH = 26
        NJ = 27
        NM = 28
        NY = 29
        NC = 30
        ND = 31
        OH = 32
        OK = 33
        [OR] = 34
        PA = 35
        RI = 36
        SC = 37
        SD = 38
        TN = 39
        TX = 40
        UT = 41
        VT = 42
        VA = 43
        WA = 44
        WV = 45
        WI = 46
        WY = 47
        ''' <summary>
        ''' DC is 48 and follows WY, and AK and HI come last, so the numbering does not follow
        ''' alphabetical order of the abbreviations.
        ''' </summary>
        DC = 48
        AK = 49
        HI = 50
    End Enum

    ''' <summary>
    ''' S is matched against StateCode values, so it is the StateData index of a state and not the
    ''' position of a label on the form. NewColor is assigned to BackColor unchanged.
    ''' </summary>
    Private Sub SetStateLabelColor(ByVal S As Short, ByVal NewColor As System.Drawing.Color)

        Try

            ' An S with no matching Case falls through the Select and changes no label. This
            ' includes DC (48) and any value outside 0 to 50.
            Select Case S
                Case StateCode.AL
                    lblAL.BackColor = NewColor
                Case StateCode.AZ
                    lblAZ.BackColor = NewColor
                Case StateCode.AR
                    lblAR.BackColor = NewColor
                Case StateCode.CA
                    lblCA.BackColor = NewColor
                Case StateCode.CO
                    lblCO.BackColor = NewColor
                Case StateCode.CT
                    lblCT.BackColor = NewColor
                Case StateCode.DE
                    lblDE.BackColor = NewColor
                Case StateCode.FL
                    lblFL.BackColor = NewColor
                Case StateCode.GA
                    lblGA.BackColor = NewColor
                Case StateCode.ID
                    lblID.BackColor = NewColor
                Case StateCode.IL
                    lblIL.BackColor = NewColor
                Case StateCode.IN
                    lblIN.BackColor = NewColor
                Case StateCode.IA
                    lblIA.BackColor = NewColor
                Case StateCode.KS
                    lblKS.BackColor = NewColor
                Case StateCode.KY
                    lblKY.BackColor = NewColor
                Case StateCode.LA
                    lblLA.BackColor = NewColor
                Case StateCode.ME
                    lblME.BackColor = NewColor
                Case StateCode.MD
                    lblMD.BackColor = NewColor
                Case StateCode.MA
                    lblMA.BackColor = NewColor
                Case StateCode.MI
                    lblMI.BackColor = NewColor
                Case StateCode.MN
                    lblMN.BackColor = NewColor
                Case StateCode.MS
                    lblMS.BackColor = NewColor
                Case StateCode.MO
                    lblMO.BackColor = NewColor
                Case StateCode.MT
                    lblMT.BackColor = NewColor
                Case StateCode.NE
                    lblNE.BackColor = NewColor
                Case StateCode.NV
                    lblNV.BackColor = NewColor
                Case StateCode.NH
                    lblNH.BackColor = NewColor
                Case StateCode.NJ
                    lblNJ.BackColor = NewColor
                Case StateCode.NM
                    lblNM.BackColor = NewColor
                Case StateCode.NY
                    lblNY.BackColor = NewColor
                Case StateCode.NC
                    lblNC.BackColor = NewColor
                Case StateCode.ND
                    lblND.BackColor = NewColor
                Case StateCode.OH
                    lblOH.BackColor = NewColor
                Case StateCode.OK
                    lblOK.BackColor = NewColor
                Case StateCode.OR
                    lblOR.BackColor = NewColor
                Case StateCode.PA
                    lblPA.BackColor = NewColor
                Case StateCode.RI
                    lblRI.BackColor = NewColor
                Case StateCode.SC
                    lblSC.BackColor = NewColor
                Case StateCode.SD
                    lblSD.BackColor = NewColor
                Case StateCode.TN
                    lblTN.BackColor = NewColor
                Case StateCode.TX
                    lblTX.BackColor = NewColor
                Case StateCode.UT
                    lblUT.BackColor = NewColor
                Case StateCode.VT
                    lblVT.BackColor = NewColor
                Case StateCode.VA
                    lblVA.BackColor = NewColor
                Case StateCode.WA
                    lblWA.BackColor = NewColor
                Case StateCode.WV
                    lblWV.BackColor = NewColor
                Case StateCode.WI
                    lblWI.BackColor = NewColor
                Case StateCode.WY
                    lblWY.BackColor = NewColor
                ' AK and HI are tested last only because they have the highest indexes. Every Case
                ' value is distinct, so the order of the Cases does not change which label is
                ' chosen.
                Case StateCode.AK
                    lblAK.BackColor = NewColor
                Case StateCode.HI
                    lblHI.BackColor = NewColor
            End Select

        Catch ex As Exception
            ' The Sub sends nothing back to its caller. Any failure is logged, the shared
            ' AbortProgram flag is set, and ExitProgram is called.
            LogException(ex, True)
            AbortProgram = True
            ExitProgram(False)
        End Try

    End Sub
#End Region

End Class

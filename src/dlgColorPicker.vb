''' <summary>
''' Builds a colour-picker dialog at load time by laying out a clickable swatch label and a name
''' label for each colour taken from the KnownColor enumeration, in columns of RowsPerColumn rows.
''' It then sizes the form around these labels and moves pnlControls into place. Clicking either
''' label of a pair writes its colour into SelectedColor, which is held only as the BackColor of
''' lblSelectedColor. OK and Cancel set DialogResult and close, so the caller checks the result
''' before reading SelectedColor.
''' </summary>
Public Class dlgColorPicker
    '=====================
    '   Layout settings
    '=====================
    Dim ColumnOffset As Integer = 20
    Dim ColumnSpacing As Integer = 0
    Dim RowOffset As Integer = 20
    Dim RowSpacing As Integer = 20
    ''' <summary>
    ''' Items fill each column from top to bottom, so item 27 lands in column 1, row 2 (27 \ 25 = 1,
    ''' 27 Mod 25 = 2).
    ''' </summary>
    Dim RowsPerColumn As Integer = 25
    Dim MyFont As New Font("Arial", 9)
    Dim BoxSize As Integer = 15

    '=====================
    '   Events
    '=====================
    Private Sub dlgColorPicker_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        Me.Font = MyFont
        lblTextSize.Font = MyFont

        Dim oValues As Array = System.Enum.GetValues(GetType(System.Drawing.KnownColor))
        ' With N enum values, the array holds N - 33 colours, taken from enum positions 26 through
        ' N - 8.
        Dim arrColors(oValues.Length - 34) As Color
        For numCount As Integer = 0 To arrColors.Length - 1
            arrColors(numCount) = Color.FromName(oValues(numCount + 26).ToString)
        Next

        Dim myLabel As New Label()
        myLabel.Font = MyFont

        Dim numX As Integer = ColumnOffset
        Dim numY As Integer = RowOffset
        Dim numMaxY As Integer = 0
        Dim numMaxWidth As Integer = 0
        Dim numColumnStart As Integer = 0
        Dim numRowEnd As Integer = 0

        For numIndex As Integer = 0 To arrColors.Length - 1
            Dim numColumn As Integer = numIndex \ RowsPerColumn
            Dim numRow As Integer = numIndex Mod RowsPerColumn

            ' Rows start at RowOffset, so row 2 sits at 20 * 2 + 20 = 60.
            numY = RowSpacing * numRow + RowOffset
            numRowEnd = numY
            numMaxY = Math.Max(numY, numMaxY)

            myLabel = New Label()
            ' The prefix and two-digit index form the name that lblColor_Click matches to tell
            ' swatches from name labels.
            myLabel.Name = "lblBox" & Format(numIndex, "00")
            myLabel.AutoSize = False
            myLabel.Size = New Point(BoxSize, BoxSize)
            myLabel.Location = New Point(numX, numY)
            myLabel.BorderStyle = BorderStyle.FixedSingle
            myLabel.BackColor = arrColors(numIndex)
            myLabel.Font = MyFont
            AddHandler myLabel.Click, AddressOf lblColor_Click
            Me.Controls.Add(myLabel)
            myLabel = Nothing

            myLabel = New Label()
            myLabel.Name = "lblName" & Format(numIndex, "00")
            myLabel.AutoSize = True
            myLabel.Location = New Point(numX + BoxSize + 2, numY)
            myLabel.BorderStyle = BorderStyle.None
            myLabel.BackColor = Color.Transparent
            myLabel.Font = MyFont
            ' The text is the colour's bare name, so a click can turn it back into a Color with
            ' Color.FromName.
            myLabel.Text = GetColorName(arrColors(numIndex))
            ' Tracks the widest name in the current column, plus ColumnOffset, to fix where the
            ' next column starts.
            numMaxWidth = Math.Max(numMaxWidth, myLabel.Width + ColumnOffset)
            AddHandler myLabel.Click, AddressOf lblColor_Click
            Me.Controls.Add(myLabel)
            myLabel = Nothing

            ' A column closes after its last row or after the final colour. numColumnStart keeps
            ' this column's x, and numX moves past the swatch, the 2-pixel gap, the widest name
            ' and another ColumnOffset.
            If numRow = RowsPerColumn - 1 Or numIndex = arrColors.Length - 1 Then
                numColumnStart = numX
                numX = numX + BoxSize + 2 + numMaxWidth + ColumnOffset
                numMaxWidth = 0
            End If

        Next

        '======================
        'adjust the form sizing
        Dim numReqHeight As Integer = numMaxY + RowSpacing + RowOffset
        Dim numReqWidth As Integer = numX
        Dim numPnlX As Integer = numColumnStart - 2
        ' The panel sits against the bottom edge, 2 pixels left of the last column's start.
        Dim numPnlY As Integer = numReqHeight - pnlControls.Height - RowOffset - 2

        ' If the panel would overlap the last column's final row, the form widens by one more
        ' column width and the panel moves into that new space at numX - 2.
        If (numPnlY + RowOffset) < numRowEnd Then
            numReqWidth = numReqWidth + numX - numColumnStart
            numPnlX = numX - 2
        End If
        Me.ClientSize = New Size(numReqWidth, numReqHeight)
        pnlControls.Location = New Point(numPnlX, numPnlY)

        CenterForm(Me)
        Me.Refresh()

    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub lblColor_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender is late-bound: a swatch supplies its BackColor, while a name label is resolved
        ' from its text.
        If (sender.name Like "lblBox*") Then
            Me.SelectedColor = sender.backcolor
        ElseIf (sender.name Like "lblName*") Then
            Me.SelectedColor = Color.FromName(sender.text)
        End If
    End Sub

    '=====================
    '   Properties
    '=====================
    Property SelectedColor() As Color
        Get
            ' No separate field holds the choice, because the swatch label lblSelectedColor both
            ' shows and stores it.
            Return lblSelectedColor.BackColor
        End Get

        Set(ByVal value As Color)
            lblSelectedColor.BackColor = value
        End Set

    End Property

    '=====================
    '   functions
    '=====================
    Private Function GetColorName(ByVal clr As Color) As String
        ' Color.ToString gives text such as "Color [Red]", and stripping the wrapper leaves "Red".
        Dim strName As String = clr.ToString()

        strName = Replace(strName, "Color [", "")
        strName = Replace(strName, "]", "")

        Return strName

    End Function
End Class

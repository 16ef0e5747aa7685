' Holds the per-button settings the form edits and programs them into the USB device, along with
' toolbar, help and input-box handlers. Both program buttons first check BtnClicked. They then
' save the on-screen inputs for myBtn into BtnStruct through saveBtnConfig, and only after that
' call SendPrg. SendPrg turns each BtnStruct entry into one output report using PackBits and stops
' at the first failed write. The timer text boxes fall back to their Tag value when emptied, and
' Clear All only unchecks the input check boxes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds one button's settings. BitArray is a reference type, so a copy of this structure
    ''' shares its bit arrays with the original until Initialize assigns new ones.
    ''' </summary>
    Structure ButtonConfig
        Dim BtnID As SByte
        Dim APorts As BitArray
        Dim ABtns As BitArray
        Dim DBtns As BitArray
        Dim BtnActionType As SByte 'Toggle (0)/Pulse (1)/Hold (2)
        Dim BtnActionTimerVal As Integer
        Dim LedFlashValue As SByte
        Dim SirenValue As SByte


        ''' <summary>
        ''' Must run before the bit arrays are used, because they start as Nothing. The sizes 16, 18
        ''' and 18 match the 2, 3 and 3 report bytes SendPrg packs them into. Assigning Nothing sets
        ''' the numeric fields to 0.
        ''' </summary>
        Public Sub Initialize()
            BtnID = Nothing
            APorts = New BitArray(16, False)
            ABtns = New BitArray(18, False)
            DBtns = New BitArray(18, False)
            BtnActionType = Nothing 'Toggle (0)/Pulse (1)/Hold (2)
            BtnActionTimerVal = Nothing
            LedFlashValue = Nothing
            SirenValue = Nothing
        End Sub

    End Structure



    Private Sub SaveToolStripBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripBtn.Click
        SaveFile()
    End Sub

    Private Sub PrgToolStripBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrgToolStripBtn.Click
        If BtnClicked = False Then
            MessageBox.Show("No Buttons Programmed. Please Program at least one button")
        Else
            'save current inputs if any changes were made and send to device
            saveBtnConfig(myBtn)
            ' SendPrg reads only BtnStruct, so the save above must come first, or the latest edits
            ' to the current button would not be sent.
            SendPrg()
        End If
    End Sub

    ''' <summary>
    ''' Does the same steps as PrgToolStripBtn_Click, wired to a different toolbar button.
    ''' </summary>
    Private Sub SendPrgBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If BtnClicked = False Then
            MessageBox.Show("No Buttons Programmed. Please Program at least one button")

        Else
            'save current inputs if any changes were made and send to device
            saveBtnConfig(myBtn)
            SendPrg()

        End If
    End Sub

    ''' <summary>
    ''' Sends every button's configuration to the device, one output report per button in BtnID
    ''' order. Report: 0 report ID, 1 BtnID, 2-3 APorts bits, 4-6 ABtns bits, 7-9 DBtns bits,
    ''' 10 action type, 11-12 timer (low byte first), 13 flasher, 14 siren; negatives sent as 0.
    ''' </summary>
    Private Sub SendPrg()
        StatusBar.Text = "Programming device..."
        ' Refresh paints the status text now, since the write loop below runs on the UI thread
        ' without yielding.
        Refresh()

        ' report refers to the same array as Outputs.DataBuf, so the bytes set below are written
        ' straight into that buffer.
        Dim report() As Byte = IxlatoUSBDevice.Outputs.DataBuf
        ' Covers BtnStruct entries 0 through 28, which is 29 reports in all.
        For btn As Integer = 0 To 28
            ' Clearing first keeps byte 0 at 0 and stops bits from the previous button carrying
            ' over, since PackBits only ever sets bits.
            Array.Clear(report, 0, IxlatoUSBDevice.Outputs.RptByteLen)
            report(1) = BtnStruct(btn).BtnID
            PackBits(report, 2, BtnStruct(btn).APorts)
            PackBits(report, 4, BtnStruct(btn).ABtns)
            PackBits(report, 7, BtnStruct(btn).DBtns)
            report(10) = Math.Max(0, BtnStruct(btn).BtnActionType)
            Dim timerVal As Integer = Math.Max(0, BtnStruct(btn).BtnActionTimerVal)
            ' For example, a timer of 300 gives 300 And &HFF = 44 in byte 11 and 300 >> 8 = 1 in
            ' byte 12.
            report(11) = timerVal And &HFF
            report(12) = timerVal >> 8
            report(13) = Math.Max(0, BtnStruct(btn).LedFlashValue)
            report(14) = Math.Max(0, BtnStruct(btn).SirenValue)

            ' On the first failed write the loop returns. Buttons before it have already been
            ' written and later ones are not sent.
            If IxlatoUSBDevice.WriteOutput() = False Then
                StatusBar.Text = "Programming Failed"
                MessageBox.Show("Button " & BtnStruct(btn).BtnID & " could not be written to the device.", "Program Device Failed", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Return
            End If
        Next

        StatusBar.Text = "Device Programmed Successfully"
    End Sub

    ''' <summary>Sets bit i of the bytes from offset on (low byte first) for each set bit i</summary>
    Private Sub PackBits(ByVal report() As Byte, ByVal offset As Integer, ByVal bits As BitArray)
        ' Bit i goes to byte offset + i \ 8 at position i Mod 8. For example, bit 10 of ABtns at
        ' offset 4 sets value 4 in byte 5, and bits 16 and 17 land in bits 0 and 1 of byte 6.
        ' Or-ing keeps bits already set, so the caller must clear the bytes first.
        For i As Integer = 0 To bits.Count - 1
            If bits(i) Then
                report(offset + i \ 8) = report(offset + i \ 8) Or (1 << (i Mod 8))
            End If
        Next
    End Sub

    Private Sub SirenOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TimerModeSec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TimerModeMin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Handles two toolbar buttons that both open the About form.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click, ToolStripButton2.Click
        AboutIXLATO.Show()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        IXLATOGuide.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        System.Diagnostics.Process.Start(IXLATO_URL)
    End Sub

    Private Sub InputGrpBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputGrpBox.Enter

    End Sub

    Private Sub clearAllBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearAllBtn.Click


        ' Each control in these three collections is cast to CheckBox, so the collections must
        ' hold only check boxes.
        For Each item As Control In ABtnsCol
            CType(item, CheckBox).Checked = False

        Next

        For Each item As Control In APortsCol
            CType(item, CheckBox).Checked = False

        Next


        For Each item As Control In DBtnCol
            CType(item, CheckBox).Checked = False

        Next


    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub timerSecVal_TextChanged(sender As System.Object, e As System.EventArgs) Handles timerSecVal.TextChanged
        Dim txtbox As TextBox = sender
        ' An emptied box is refilled with its Tag value and selected, so the next keystroke
        ' replaces the default. Setting Text raises TextChanged again, but by then the text is no
        ' longer empty.
        If String.IsNullOrEmpty(txtbox.Text) Then
            txtbox.Text = txtbox.Tag
            txtbox.SelectAll()
        End If
    End Sub

    Private Sub timerMinVal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerMinVal.TextChanged
        Dim txtbox As TextBox = sender
        ' Uses the same fallback as timerSecVal_TextChanged.
        If String.IsNullOrEmpty(txtbox.Text) Then
            txtbox.Text = txtbox.Tag
            txtbox.SelectAll()
        End If
    End Sub

End Class

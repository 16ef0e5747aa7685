Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Settings for one button. Analog ports take 16 bits; linked buttons (ABtns, DBtns) take 18
    ''' bits each.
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
        ''' Call before use. A new structure's BitArray fields hold Nothing, and this gives each
        ''' config its own arrays.
        ''' </summary>
        Public Sub Initialize()
            ' Assigning Nothing to a numeric field stores zero, so a fresh config starts as Toggle
            ' (0) with a zero timer.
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

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrgToolStripBtn.Click
        ' Sending is refused until a button has been picked.
        If BtnClicked = False Then
            MessageBox.Show("No Buttons Programmed. Please Program at least one button")
        Else
            'save current inputs if any changes were made and send to device
            saveBtnConfig(myBtn)
            ' The current button is saved first so that unsaved edits are included in what gets
            ' sent.
            SendPrg()
        End If
    End Sub

    Private Sub SendPrgBtn_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BtnClicked = False Then
            MessageBox.Show("No Buttons Programmed. Please Program at least one button")

        Else
            'save current inputs if any changes were made and send to device
            saveBtnConfig(myBtn)
            SendPrg()

        End If
    End Sub

    Private Sub SirenOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TimerModeSec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TimerModeMin_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        AboutIXLATO.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        System.Diagnostics.Process.Start(IXLATO_URL)
    End Sub

    Private Sub GroupBox7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputGrpBox.Enter

    End Sub

    Private Sub clearAllBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearAllBtn.Click


        ' Each collection must hold only CheckBoxes, because every item is cast without a check.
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
        ' An emptied box falls back to its Tag value. Setting Text raises this event again, which
        ' ends once the text is non-empty.
        If String.IsNullOrEmpty(txtbox.Text) Then
            txtbox.Text = txtbox.Tag
            ' Selecting the restored default lets the next keystroke replace it.
            txtbox.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Same fallback rule as the seconds box.
    ''' </summary>
    Private Sub timerMinVal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerMinVal.TextChanged
        Dim txtbox As TextBox = sender
        If String.IsNullOrEmpty(txtbox.Text) Then
            txtbox.Text = txtbox.Tag
            txtbox.SelectAll()
        End If
    End Sub

End Class

' Lets the user edit the settings of 29 programmable buttons on screen, keeps them in BtnStruct,
' and reads and writes those settings, with five mode flags, as an XML file. CreateConfigColl and
' CreateBtnColl fill collections of controls, which saveBtnConfig, ProcBtn and ClearCfg walk by
' position. saveBtnConfig copies the screen into the BtnStruct entry for myBtn and ProcBtn copies
' an entry back, so a button's edits reach BtnStruct only when saveBtnConfig runs, as SaveFile
' does first. OpenFile parses into a separate array and swaps it in only after the whole file is
' read, then sets currFilePath so later saves go straight to that file. Form1_Resize stretches the
' form and its top-level controls to the screen's working area.
#Region "Imports"

Imports System.Xml

#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form methods"


#Region "Config methods"

    ''' <summary>
    ''' Turns on the port group and the two mode controls and turns off the activate and deactivate
    ''' button groups.
    ''' </summary>
    Private Sub BtnEnableConfig()
        Me.PortsGrpBox.Enabled = True
        Me.ActBtnGrpBox.Enabled = False
        Me.DBtnGrpBox.Enabled = False
        StdMode.Enabled = True
        ManMode.Enabled = True
    End Sub

    ''' <summary>
    ''' Must run before saveBtnConfig, ProcBtn or ClearCfg, which read these collections. Those
    ''' methods look entries up by position, not by key, so the Nth Add call in each group must stay
    ''' the Nth control: APortsCol position 1 is read as port 1 and stored in APorts(0).
    ''' </summary>
    Private Sub CreateConfigColl()

        'Add Port Check-Boxes
        APortsCol.Add(Port1ChkBox, "Port1")
        APortsCol.Add(Port2ChkBox, "Port2")
        APortsCol.Add(Port3ChkBox, "Port3")
        APortsCol.Add(Port4ChkBox, "Port4")
        APortsCol.Add(Port5ChkBox, "Port5")
        APortsCol.Add(Port6ChkBox, "Port6")
        APortsCol.Add(Port7ChkBox, "Port7")
        APortsCol.Add(Port8ChkBox, "Port8")
        APortsCol.Add(Port9ChkBox, "Port9")
        APortsCol.Add(Port10ChkBox, "Port10")
        APortsCol.Add(Port11ChkBox, "Port11")
        APortsCol.Add(Port12ChkBox, "Port12")
        APortsCol.Add(Port13ChkBox, "Port13")
        APortsCol.Add(Port14ChkBox, "Port14")

        ' Labels for the 14 ports, added in the same order as the port check boxes.
        PortsLabelCol.Add(Port1Text, "Port1Text")
        PortsLabelCol.Add(Port2Text, "Port2Text")
        PortsLabelCol.Add(Port3Text, "Port3Text")
        PortsLabelCol.Add(Port4Text, "Port4Text")
        PortsLabelCol.Add(Port5Text, "Port5Text")
        PortsLabelCol.Add(Port6Text, "Port6Text")
        PortsLabelCol.Add(Port7Text, "Port7Text")
        PortsLabelCol.Add(Port8Text, "Port8Text")
        PortsLabelCol.Add(Port9Text, "Port9Text")
        PortsLabelCol.Add(Port10Text, "Port10Text")
        PortsLabelCol.Add(Port11Text, "Port11Text")
        PortsLabelCol.Add(Port12Text, "Port12Text")
        PortsLabelCol.Add(Port13Text, "Port13Text")
        PortsLabelCol.Add(Port14Text, "Port14Text")


        ' Eighteen entries, matching the 0 To 17 loops that fill and show ABtns.
        ABtnsCol.Add(ABtn1ChkBox, "ABtn1")
        ABtnsCol.Add(ABtn2ChkBox, "ABtn2")
        ABtnsCol.Add(ABtn3ChkBox, "ABtn3")
        ABtnsCol.Add(ABtn4ChkBox, "ABtn4")
        ABtnsCol.Add(ABtn5ChkBox, "ABtn5")
        ABtnsCol.Add(ABtn6ChkBox, "ABtn6")
        ABtnsCol.Add(ABtn7ChkBox, "ABtn7")
        ABtnsCol.Add(ABtn8ChkBox, "ABtn8")
        ABtnsCol.Add(ABtn9ChkBox, "ABtn9")
        ABtnsCol.Add(ABtn10ChkBox, "ABtn10")
        ABtnsCol.Add(ABtn11ChkBox, "ABtn11")
        ABtnsCol.Add(ABtn12ChkBox, "ABtn12")
        ABtnsCol.Add(ABtn13ChkBox, "ABtn13")
        ABtnsCol.Add(ABtn14ChkBox, "ABtn14")
        ABtnsCol.Add(ABtn15ChkBox, "ABtn15")
        ABtnsCol.Add(ABtn16ChkBox, "ABtn16")
        ABtnsCol.Add(ABtn17ChkBox, "ABtn17")
        ABtnsCol.Add(ABtn18ChkBox, "ABtn18")


        ' The keys drop the leading zero of the control names; only the position counts, and
        ' position N is DBtnN.
        DBtnCol.Add(DBtn01ChkBox, "DBtn1")
        DBtnCol.Add(DBtn02ChkBox, "DBtn2")
        DBtnCol.Add(DBtn03ChkBox, "DBtn3")
        DBtnCol.Add(DBtn04ChkBox, "DBtn4")
        DBtnCol.Add(DBtn05ChkBox, "DBtn5")
        DBtnCol.Add(DBtn06ChkBox, "DBtn6")
        DBtnCol.Add(DBtn07ChkBox, "DBtn7")
        DBtnCol.Add(DBtn08ChkBox, "DBtn8")
        DBtnCol.Add(DBtn09ChkBox, "DBtn9")
        DBtnCol.Add(DBtn10ChkBox, "DBtn10")
        DBtnCol.Add(DBtn11ChkBox, "DBtn11")
        DBtnCol.Add(DBtn12ChkBox, "DBtn12")
        DBtnCol.Add(DBtn13ChkBox, "DBtn13")
        DBtnCol.Add(DBtn14ChkBox, "DBtn14")
        DBtnCol.Add(DBtn15ChkBox, "DBtn15")
        DBtnCol.Add(DBtn16ChkBox, "DBtn16")
        DBtnCol.Add(DBtn17ChkBox, "DBtn17")
        DBtnCol.Add(DBtn18ChkBox, "DBtn18")

        'Add Button Config RadioButtons
        BtnCfgCol.Add(StdMode, "Stander")
        ' ClearCfg resets each of these four by its control type.
        BtnCfgCol.Add(ManMode, "Moment")
        BtnCfgCol.Add(LedFlashOptions, "FlashOptions")
        BtnCfgCol.Add(SirenOptions, "SirenOptions")

    End Sub

    ''' <summary>
    ''' Stores the screen into BtnStruct(btn - 1). Only buttons 1 to 29: 0 and 30 mean no button is
    ''' being edited.
    ''' </summary>
    Private Sub saveBtnConfig(ByVal btn As Integer)
        If btn < 1 Or btn > 29 Then Return

        ' Index i of the stored arrays pairs with collection position i + 1, so APorts(0) holds
        ' Port1ChkBox.
        For i As Integer = 0 To 13
            BtnStruct(btn - 1).APorts(i) = APortsCol(i + 1).Checked
        Next
        For i As Integer = 0 To 17
            BtnStruct(btn - 1).ABtns(i) = ABtnsCol(i + 1).Checked
            BtnStruct(btn - 1).DBtns(i) = DBtnCol(i + 1).Checked
        Next

        ' StdMode wins if both are checked; with neither checked the type is -1, which SaveFile
        ' writes out as 0.
        If StdMode.Checked Then
            BtnStruct(btn - 1).BtnActionType = 0
        ElseIf ManMode.Checked Then
            BtnStruct(btn - 1).BtnActionType = 1
        Else
            BtnStruct(btn - 1).BtnActionType = -1
        End If
        ' Stored as whole seconds: "2" minutes and "30" seconds give 2 * 60 + 30 = 150. Val reads
        ' the leading number of the text, so text it cannot read as a number counts as 0.
        BtnStruct(btn - 1).BtnActionTimerVal = Val(timerMinVal.Text) * 60 + Val(timerSecVal.Text)
        ' SelectedIndex is -1 when nothing is chosen; that -1 is kept here and only turned into 0
        ' when the file is written.
        BtnStruct(btn - 1).LedFlashValue = LedFlashOptions.SelectedIndex
        BtnStruct(btn - 1).SirenValue = SirenOptions.SelectedIndex
    End Sub

    ''' <summary>
    ''' Shows BtnStruct(btnNum - 1) on the screen, the reverse of saveBtnConfig. The button is
    ''' taken from btnNum alone.
    ''' </summary>
    Private Sub ProcBtn(ByVal btn As Button, ByVal btnNum As Integer)
        ' btnNum must be 1 to 29 or the index falls outside the used BtnStruct entries; the
        ' callers in this code check myBtn first.
        Dim cfg As ButtonConfig = BtnStruct(btnNum - 1)

        For i As Integer = 0 To 13
            APortsCol(i + 1).Checked = cfg.APorts(i)
        Next
        For i As Integer = 0 To 17
            ABtnsCol(i + 1).Checked = cfg.ABtns(i)
            DBtnCol(i + 1).Checked = cfg.DBtns(i)
        Next

        ' A type of -1, or any value other than 0 and 1, leaves both mode controls unchecked.
        StdMode.Checked = (cfg.BtnActionType = 0)
        ManMode.Checked = (cfg.BtnActionType = 1)
        ' The reverse of the sum in saveBtnConfig: 150 seconds shows as 30 seconds and 2 minutes,
        ' since \ is integer division and Mod keeps the remainder.
        timerSecVal.Text = cfg.BtnActionTimerVal Mod 60
        timerMinVal.Text = cfg.BtnActionTimerVal \ 60
        LedFlashOptions.SelectedIndex = cfg.LedFlashValue
        SirenOptions.SelectedIndex = cfg.SirenValue
    End Sub

#End Region

    ''' <summary>
    ''' Button N lands at position N, in the order of these Add calls.
    ''' </summary>
    Private Sub CreateBtnColl()
        PrgBtnsCol.Add(Button1, "Btn1")
        PrgBtnsCol.Add(Button2, "Btn2")
        PrgBtnsCol.Add(Button3, "Btn3")
        PrgBtnsCol.Add(Button4, "Btn4")
        PrgBtnsCol.Add(Button5, "Btn5")
        PrgBtnsCol.Add(Button6, "Btn6")
        PrgBtnsCol.Add(Button7, "Btn7")
        PrgBtnsCol.Add(Button8, "Btn8")
        PrgBtnsCol.Add(Button9, "Btn9")
        PrgBtnsCol.Add(Button10, "Btn10")
        PrgBtnsCol.Add(Button11, "Btn11")
        PrgBtnsCol.Add(Button12, "Btn12")
        PrgBtnsCol.Add(Button13, "Btn13")
        PrgBtnsCol.Add(Button14, "Btn14")
        PrgBtnsCol.Add(Button15, "Btn15")
        PrgBtnsCol.Add(Button16, "Btn16")
        PrgBtnsCol.Add(Button17, "Btn17")
        PrgBtnsCol.Add(Button18, "Btn18")
        PrgBtnsCol.Add(Button19, "Btn19")
        PrgBtnsCol.Add(Button20, "Btn20")
        PrgBtnsCol.Add(Button21, "Btn21")
        PrgBtnsCol.Add(Button22, "Btn22")
        PrgBtnsCol.Add(Button23, "Btn23")
        PrgBtnsCol.Add(Button24, "Btn24")
        PrgBtnsCol.Add(Button25, "Btn25")
        PrgBtnsCol.Add(Button26, "Btn26")
        PrgBtnsCol.Add(Button27, "Btn27")
        PrgBtnsCol.Add(Button28, "Btn28")
        PrgBtnsCol.Add(Button29, "Btn29")
        ' NullBtn takes position 30, the number that saveBtnConfig and the myBtn checks treat as
        ' no button being edited.
        PrgBtnsCol.Add(NullBtn, "NullBtn")

    End Sub

    ''' <summary>
    ''' Form is taken untyped, so WindowState is read late-bound; On Error Resume Next below makes
    ''' any failing step be skipped rather than stop the resize.
    ''' </summary>
    Private Sub Form1_Resize(Form)
        'This function rescales the form and all its controls.

        ' Size changes to the form will be ignored unless it's in its normal state

        On Error Resume Next

        ' A minimized or maximized form returns here untouched.
        If (Form.WindowState <> FormWindowState.Normal) Then Return

        'repositions the top left hand corner of the form

        Me.Top = 0
        ' The form is moved to the top-left corner first so the stretched size fits the working
        ' area from there.
        Me.Left = 0

        ' The form is scaled to fill the screen's working area.
        Dim ScaleX As Single, ScaleY As Single
        ' Each factor is the working area over the current size: a 960 pixel wide form on a 1920
        ' pixel working area gives ScaleX = 2, and the form and its top-level controls are
        ' multiplied by it.
        ScaleX = Screen.PrimaryScreen.WorkingArea.Width / Me.Width
        ScaleY = Screen.PrimaryScreen.WorkingArea.Height / Me.Height

        'resizes the form itself

        Me.Height = Me.Height * ScaleY
        Me.Width = Me.Width * ScaleX

        'resizes the controls on the form

        Dim controlLoopCounter As Integer
        ' Me.Controls holds only the form's direct children, so controls inside a group box are
        ' not scaled themselves; they only move with their container.
        For controlLoopCounter = 0 To Me.Controls.Count - 1
            ' The Single product is converted back to whole pixels: Left 105 at ScaleX 1.5 becomes
            ' 157.5 and is stored as 158.
            Me.Controls.Item(controlLoopCounter).Left =
            Me.Controls.Item(controlLoopCounter).Left * ScaleX
            Me.Controls.Item(controlLoopCounter).Top =
            Me.Controls.Item(controlLoopCounter).Top * ScaleY
            Me.Controls.Item(controlLoopCounter).Height =
            Me.Controls.Item(controlLoopCounter).Height * ScaleY
            Me.Controls.Item(controlLoopCounter).Width =
            Me.Controls.Item(controlLoopCounter).Width * ScaleX
        Next
    End Sub

#Region "ToolBar methods"

    ''' <summary>
    ''' Only hands over to ClearCfg.
    ''' </summary>
    Private Sub ClearBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClearCfg()
    End Sub

    ''' <summary>
    ''' Clears the screen only; BtnStruct keeps its values until saveBtnConfig stores the cleared
    ''' screen. The three check box collections are cast with DirectCast, so every entry in them has
    ''' to be a CheckBox.
    ''' </summary>
    Private Sub ClearCfg()


        For Each ctl As Control In (APortsCol)
            DirectCast(ctl, CheckBox).Checked = False
        Next
        For Each ctl As Control In (ABtnsCol)
            DirectCast(ctl, CheckBox).Checked = False
        Next
        For Each ctl As Control In (DBtnCol)
            DirectCast(ctl, CheckBox).Checked = False
        Next

        ' Entries are reset by type: check boxes unchecked, text boxes emptied, list boxes left
        ' with no selection; any other control type is left as it is.
        For Each ctl As Control In (BtnCfgCol)
            If TypeOf ctl Is CheckBox Then
                DirectCast(ctl, CheckBox).Checked = False
            ElseIf TypeOf ctl Is TextBox Then
                DirectCast(ctl, TextBox).Clear()
            ElseIf TypeOf ctl Is ListBox Then
                DirectCast(ctl, ListBox).ClearSelected()
            End If
        Next


    End Sub

    ''' <summary>
    ''' A new configuration: every button back at its defaults, and the button being edited shown
    ''' with them.
    ''' </summary>
    Private Sub NewToolStripBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripBtn.Click, NewToolStripButton.Click
        ' The screen is cleared before ProcBtn so that, when myBtn is 0 or 30 and ProcBtn is
        ' skipped, no old values remain on screen.
        SetDefaultConfig()
        ClearCfg()
        If myBtn >= 1 And myBtn <= 29 Then ProcBtn(clicked_Btn, myBtn)
    End Sub

    ''' <summary>
    ''' The file is read only when the dialog closes with OK; cancelling leaves everything as it
    ''' was.
    ''' </summary>
    Private Sub OpenToolStripBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripBtn.Click, OpenToolStripButton.Click
        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Filter = "IXLATO Config files (*.xml)|*.xml"
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            OpenFile(openFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Reads back a file that SaveFile wrote. A file that cannot be read changes nothing.
    ''' </summary>
    Private Sub OpenFile(ByVal filePath As String)
        ' Thirty slots, 0 to 29, so a ButtonID from 1 to 30 fits at ButtonID - 1; slots that no
        ' Button element names are left unset.
        Dim loaded(29) As ButtonConfig
        Dim modes() As Boolean

        Try
            Dim config As New XmlDocument()
            ' A missing file or malformed XML throws here and lands in the Catch below.
            config.Load(filePath)
            ' If the root element has another name, root is Nothing and the next line throws,
            ' which the Catch handles; a missing mode element fails the same way.
            Dim root As XmlElement = config("IXLATOControlConfig")
            ' The order here is the order the flags are copied out below, index 0 FlashMode
            ' through 4 DayMode. Only the exact text "1" gives True; "0" or anything else gives
            ' False.
            modes = {root("FlashMode").InnerText = "1", root("StandbyMode").InnerText = "1", root("NightMode").InnerText = "1",
                     root("IgnitionMode").InnerText = "1", root("DayMode").InnerText = "1"}

            ' Ports hold 14 digits and linked buttons 18, the first digit for number 1.
            For Each node As XmlElement In root.GetElementsByTagName("Button")
                Dim cfg As New ButtonConfig
                cfg.Initialize()
                ' The ID, not the position in the file, decides the slot: ID 3 goes to loaded(2).
                ' An ID outside 1 to 30 throws on the assignment below, and when two Button
                ' elements share an ID the later one wins.
                cfg.BtnID = CSByte(node("ButtonID").InnerText)
                For i As Integer = 0 To 13
                    ' One character per port, first character for port 1: "10000000000001" sets
                    ' ports 1 and 14. Text shorter than 14 characters, or 18 for the button lists,
                    ' throws and aborts the whole load.
                    cfg.APorts(i) = (node("ActivatePorts").InnerText(i) = "1"c)
                Next
                For i As Integer = 0 To 17
                    cfg.ABtns(i) = (node("ActivateButtons").InnerText(i) = "1"c)
                    cfg.DBtns(i) = (node("DeActivateButtons").InnerText(i) = "1"c)
                Next
                ' CSByte throws for text that is not a number or lies outside -128 to 127; like
                ' every failure in this loop it is caught below.
                cfg.BtnActionType = CSByte(node("ActionButtonType").InnerText)
                cfg.BtnActionTimerVal = CInt(node("TimerValue").InnerText)
                cfg.LedFlashValue = CSByte(node("FlasherOptions").InnerText)
                cfg.SirenValue = CSByte(node("SirenOptions").InnerText)
                loaded(cfg.BtnID - 1) = cfg
            Next
        Catch exc As Exception
            ' The full exception goes to the debug output and the user sees only its message;
            ' Return skips the assignments below.
            Debug.WriteLine(exc.ToString())

            MessageBox.Show(exc.Message, "Open File Failed", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return
        End Try

        ' Reached only when every Button parsed, so BtnStruct and the mode flags are replaced
        ' together.
        BtnStruct = loaded
        FlashMode = modes(0)
        StandbyMode = modes(1)
        NightMode = modes(2)
        IgnMode = modes(3)
        DayMode = modes(4)

        ' Later saves through SaveFile overwrite this path without a dialog.
        currFilePath = filePath
        Me.Text = "IXLATO IntelliSiren™ -- " + currFilePath
        fileLoaded = True
        ' Refreshes the screen from the loaded data; changes on screen not yet stored by
        ' saveBtnConfig are replaced.
        If myBtn >= 1 And myBtn <= 29 Then ProcBtn(clicked_Btn, myBtn)
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        SaveFile()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes BtnStruct and the mode flags to currFilePath in the layout OpenFile reads, or asks
    ''' for a path through SaveFileAs when none is set yet.
    ''' </summary>
    Private Sub SaveFile()

        ' Stores the on-screen edits of the current button first, so they are part of what is
        ' written; with myBtn 0 or 30 this does nothing.
        Call saveBtnConfig(Me.myBtn)

        If currFilePath Is Nothing Then
            SaveFileAs()
        Else
            Dim myBtnId As Integer = 0
            Dim TimerVal As Integer
            Dim FlasherOpt As SByte
            Dim SirenType As SByte
            Dim BtnActionType As SByte


            StatusBar.Text = "Saving file..."

            ' The writer creates the file, replacing any existing one at currFilePath.
            Dim writer As New XmlTextWriter(currFilePath, System.Text.Encoding.UTF8)

            ' True writes standalone="yes" in the XML declaration; Indented with 2 spaces puts
            ' each element on its own line.
            writer.WriteStartDocument(True)
            writer.Formatting = Formatting.Indented
            writer.Indentation = 2

            Try

                ' OpenFile looks this root element up by name, so it must stay the same in both
                ' methods.
                writer.WriteStartElement("IXLATOControlConfig")

                writer.WriteStartElement("IXLATO")
                writer.WriteString("IXLATO IntelliSiren™ - © Copyright IXLATO 2014. All Rights Reserved")
                writer.WriteEndElement()

                'Save Flash Mode State
                writer.WriteStartElement("FlashMode")
                ' The Integer argument becomes the text "1" or "0", the form OpenFile turns back
                ' into a flag.
                If FlashMode = True Then
                    writer.WriteString(1)
                ElseIf FlashMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Standby Mode State
                writer.WriteStartElement("StandbyMode")
                If StandbyMode = True Then
                    writer.WriteString(1)
                ElseIf StandbyMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Night Mode State
                writer.WriteStartElement("NightMode")
                If NightMode = True Then
                    writer.WriteString(1)
                ElseIf NightMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Ignition Mode State
                writer.WriteStartElement("IgnitionMode")
                If IgnMode = True Then
                    writer.WriteString(1)
                ElseIf IgnMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Day Mode State
                writer.WriteStartElement("DayMode")
                If DayMode = True Then
                    writer.WriteString(1)
                ElseIf DayMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Button data
                For myBtnId = 0 To 28
                    ' The loop writes 29 Button elements, one per BtnStruct entry from 0 to 28.
                    writer.WriteStartElement("Button")
                    writer.WriteStartElement("ButtonID") 'Not really needed but no need to scare the kids
                    ' OpenFile puts each Button back at index ButtonID - 1, so this stored value,
                    ' not the loop position, decides where the entry lands on reload.
                    writer.WriteString(BtnStruct(myBtnId).BtnID)
                    writer.WriteEndElement()
                    writer.WriteStartElement("ActivatePorts")

                    ' Each WriteString call appends one digit to the same text, so ports 1 and 14
                    ' set give "10000000000001", the string OpenFile reads back character by
                    ' character.
                    For port As Integer = 1 To 14
                        If BtnStruct(myBtnId).APorts(port - 1) Then
                            writer.WriteString(1)
                        Else
                            writer.WriteString(0)
                        End If
                    Next
                    writer.WriteEndElement()

                    writer.WriteStartElement("ActivateButtons")

                    For actBtn As Integer = 1 To 18
                        If BtnStruct(myBtnId).ABtns(actBtn - 1) Then
                            writer.WriteString(1)
                        Else
                            writer.WriteString(0)
                        End If
                    Next
                    writer.WriteEndElement()

                    writer.WriteStartElement("DeActivateButtons")

                    For deactBtn As Integer = 1 To 18
                        If BtnStruct(myBtnId).DBtns(deactBtn - 1) Then
                            writer.WriteString(1)
                        Else
                            writer.WriteString(0)
                        End If
                    Next
                    writer.WriteEndElement()

                    writer.WriteStartElement("ActionButtonType")
                    BtnActionType = BtnStruct(myBtnId).BtnActionType
                    ' A -1 type (neither mode checked) is written as 0, so after reloading the
                    ' button shows StdMode checked.
                    If BtnActionType < 0 Then
                        BtnActionType = 0
                    End If
                    writer.WriteString(BtnActionType)
                    writer.WriteEndElement()

                    writer.WriteStartElement("TimerValue")
                    TimerVal = BtnStruct(myBtnId).BtnActionTimerVal
                    ' Negative timer values are written as 0.
                    If TimerVal < 0 Then
                        TimerVal = 0
                    End If
                    writer.WriteString(TimerVal)
                    writer.WriteEndElement()

                    writer.WriteStartElement("FlasherOptions")
                    FlasherOpt = BtnStruct(myBtnId).LedFlashValue
                    ' A -1 index (nothing chosen) is written as 0, so after reloading the first
                    ' entry is selected; SirenOptions below is treated the same way.
                    If FlasherOpt < 0 Then
                        FlasherOpt = 0
                    End If
                    writer.WriteString(FlasherOpt)
                    writer.WriteEndElement()

                    writer.WriteStartElement("SirenOptions")
                    SirenType = BtnStruct(myBtnId).SirenValue
                    If SirenType < 0 Then
                        SirenType = 0
                    End If
                    writer.WriteString(SirenType)
                    writer.WriteEndElement()
                    writer.WriteEndElement() 'END Button node
                Next
                writer.WriteEndElement() 'END IXLATOControlConfig node

                writer.WriteEndDocument()
                ' Flush pushes buffered output to the file before Close releases it.
                writer.Flush()
                writer.Close()

                ' Success shows on the status bar; SaveFileAs reports with a message box instead.
                StatusBar.Text = "Data Saved Successfully"

            Catch exc As Exception
                Debug.WriteLine(exc.ToString())

                MessageBox.Show(exc.Message, "Save File Failed", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                ' Closing the writer releases the file even when writing stopped part way.
                writer.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Asks for a path, makes it the current file and writes the same layout as SaveFile; a change
    ''' to the element layout has to be made in both methods for OpenFile to keep reading either
    ''' file.
    ''' </summary>
    Private Sub SaveFileAs()

        Dim saveFileDialog1 As New SaveFileDialog()

        Dim myBtnId As Integer = 0
        Dim TimerVal As Integer
        Dim FlasherOpt As SByte
        Dim SirenType As SByte
        Dim BtnActionType As SByte


        saveFileDialog1.Filter = "IXLATO Config files (*.xml)|*.xml"
        saveFileDialog1.FilterIndex = 2
        saveFileDialog1.RestoreDirectory = True

        ' Cancelling the dialog writes nothing and leaves currFilePath as it was.
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then

            ' OpenFile on the dialog creates the chosen file, or empties an existing one, and
            ' returns a stream to it.
            xmlFileStream = saveFileDialog1.OpenFile

            ' Set before writing, so later SaveFile calls go to this path even if this write
            ' fails.
            currFilePath = saveFileDialog1.FileName

            Me.Text = "IXLATO IntelliSiren™ -- " + currFilePath

            ' The writer works over the open stream rather than a path, and the stream is closed
            ' after the writer below.
            Dim writer As New XmlTextWriter(xmlFileStream, System.Text.Encoding.UTF8)

            writer.WriteStartDocument(True)
            writer.Formatting = Formatting.Indented
            writer.Indentation = 2

            Try

                writer.WriteStartElement("IXLATOControlConfig")

                writer.WriteStartElement("IXLATO")
                writer.WriteString("IXLATO IntelliSiren™ - © Copyright IXLATO 2014. All Rights Reserved")
                writer.WriteEndElement()

                'Save Flash Mode State
                writer.WriteStartElement("FlashMode")
                If FlashMode = True Then
                    writer.WriteString(1)
                ElseIf FlashMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Standby Mode State
                writer.WriteStartElement("StandbyMode")
                If StandbyMode = True Then
                    writer.WriteString(1)
                ElseIf StandbyMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Night Mode State
                writer.WriteStartElement("NightMode")
                If NightMode = True Then
                    writer.WriteString(1)
                ElseIf NightMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Ignition Mode State
                writer.WriteStartElement("IgnitionMode")
                If IgnMode = True Then
                    writer.WriteString(1)
                ElseIf IgnMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Day Mode State
                writer.WriteStartElement("DayMode")
                If DayMode = True Then
                    writer.WriteString(1)
                ElseIf DayMode = False Then
                    writer.WriteString(0)
                End If
                writer.WriteEndElement()

                'Save Button data
                For myBtnId = 0 To 28
                    writer.WriteStartElement("Button")
                    writer.WriteStartElement("ButtonID") 'Not really needed but no need to scare the kids
                    writer.WriteString(BtnStruct(myBtnId).BtnID)
                    writer.WriteEndElement()
                    writer.WriteStartElement("ActivatePorts")

                    For port As Integer = 1 To 14
                        If BtnStruct(myBtnId).APorts(port - 1) Then
                            writer.WriteString(1)
                        Else
                            writer.WriteString(0)
                        End If
                    Next

                    writer.WriteEndElement()

                    writer.WriteStartElement("ActivateButtons")

                    For actBtn As Integer = 1 To 18
                        If BtnStruct(myBtnId).ABtns(actBtn - 1) Then
                            writer.WriteString(1)
                        Else
                            writer.WriteString(0)
                        End If
                    Next
                    writer.WriteEndElement()

                    writer.WriteStartElement("DeActivateButtons")

                    For deactBtn As Integer = 1 To 18
                        If BtnStruct(myBtnId).DBtns(deactBtn - 1) Then
                            writer.WriteString(1)
                        Else
                            writer.WriteString(0)
                        End If
                    Next
                    writer.WriteEndElement()

                    writer.WriteStartElement("ActionButtonType")
                    BtnActionType = BtnStruct(myBtnId).BtnActionType
                    If BtnActionType < 0 Then
                        BtnActionType = 0
                    End If
                    writer.WriteString(BtnActionType)
                    writer.WriteEndElement()


                    writer.WriteStartElement("TimerValue")
                    TimerVal = BtnStruct(myBtnId).BtnActionTimerVal
                    If TimerVal < 0 Then
                        TimerVal = 0
                    End If
                    writer.WriteString(TimerVal)
                    writer.WriteEndElement()

                    writer.WriteStartElement("FlasherOptions")
                    FlasherOpt = BtnStruct(myBtnId).LedFlashValue
                    If FlasherOpt < 0 Then
                        FlasherOpt = 0
                    End If
                    writer.WriteString(FlasherOpt)
                    writer.WriteEndElement()

                    writer.WriteStartElement("SirenOptions")
                    SirenType = BtnStruct(myBtnId).SirenValue
                    If SirenType < 0 Then
                        SirenType = 0
                    End If
                    writer.WriteString(SirenType)

                    writer.WriteEndElement()
                    writer.WriteEndElement() 'END Button node
                Next
                writer.WriteEndElement() 'END IXLATOControlConfig node

                writer.WriteEndDocument()
                writer.Flush()
                writer.Close()
                xmlFileStream.Close()

                MessageBox.Show("Data Saved Successfully")

            Catch exc As Exception
                Debug.WriteLine(exc.ToString())

                MessageBox.Show(exc.Message, "Save File Failed", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                writer.Close()
                ' Writer and stream are both closed on failure so the chosen file is not left
                ' open.
                xmlFileStream.Close()
            End Try
        End If

    End Sub


#End Region

#End Region

End Class

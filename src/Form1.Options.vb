Imports CyUSB


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>Opens up configuration for sirens tab. >Relay Control Config Screen 1-8 btns.   sets Siren options</summary>
    Private Sub ActBtnTab_Click(sender As Object, e As EventArgs) Handles ActBtnTab.Click
        ' Relay Tab Click Events Procedures
        saveBtnConfig(myBtn)

        ' saveBtnConfig runs first, while myBtn still names the button being edited, so it is
        ' stored before each branch sets myBtn to 30. The cast assumes the sender is the tab
        ' control.
        Dim MyTabControl As TabControl = CType(sender, TabControl)
        ' Indexes 0 to 4 map to TabPage1 to TabPage5. Any other index changes nothing after the
        ' save above.
        Dim index As Integer = MyTabControl.SelectedIndex

        If index = 0 Then
            'Disable Options Config
            disableOptions(1)

            ' Set Clicked Button
            clicked_Btn = NullBtn

            'Set myBtn to 30
            myBtn = 30

            'SetActiveButtonColor
            setActiveBtns(1)

            ' A control has only one parent, so Add moves this shared group box off whichever tab
            ' held it last. That is why its size and position are set again on every tab switch.
            TabPage1.Controls.Add(SetBtnGrpBox)
            SetBtnGrpBox.Size = New System.Drawing.Size(200, 214)
            SetBtnGrpBox.Location = New System.Drawing.Point(189, 21)
            ' Tab index 2 shrinks these fonts to 7.8 and moves the radio buttons, so this tab
            ' restores the 10.2 fonts and its own positions.
            StdMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ManMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            StdMode.Location = New System.Drawing.Point(7, 70)
            ManMode.Location = New System.Drawing.Point(7, 97)
            BtnTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            BtnTypeLabel.Location = New System.Drawing.Point(29, -1)

            ' Only the panel for this tab's buttons stays enabled, so buttons from other tabs
            ' cannot be picked here.
            Panel_sirens.Enabled = True
            Panel_9_18.Enabled = False
            Panel_6_8.Enabled = False
            Panel_19_21.Enabled = False

        ElseIf index = 1 Then
            'Disable Options Config
            disableOptions(2)

            ' Set Clicked Button
            clicked_Btn = NullBtn

            'Set myBtn to 30
            myBtn = 30

            'SetActiveButtonColor
            setActiveBtns(2)

            ' LedFlashGrpBox and LedFlashOptions are shared with tab index 3, which makes them
            ' smaller, so their size, font and labels are reset here.
            TabPage2.Controls.Add(LedFlashGrpBox)
            LedFlashOptions.Size = New System.Drawing.Size(214, 164)
            LedFlashOptions.Location = New System.Drawing.Point(26, 48)
            FlasherLabel.Location = New System.Drawing.Point(48, -1)
            LedFlashOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            LedFlashGrpBox.Size = New System.Drawing.Size(266, 232)
            LedFlashGrpBox.Location = New System.Drawing.Point(356, 21)

            Panel_6_8.Enabled = True
            Panel_9_18.Enabled = False
            Panel_19_21.Enabled = False
            Panel_sirens.Enabled = False

        ElseIf index = 2 Then
            'Disable Options Config
            disableOptions(3)

            ' Set Clicked Button
            clicked_Btn = NullBtn

            'Set myBtn to 30
            myBtn = 30

            ' The tab number passed to disableOptions and setActiveBtns is one-based, so index 2
            ' passes 3.
            setActiveBtns(3)

            ' SetBtnGrpBox is shared with tab index 0 and TimerGrpBox with indexes 3 and 4, so
            ' both get this tab's layout.
            TabPage3.Controls.Add(SetBtnGrpBox)
            TabPage3.Controls.Add(TimerGrpBox)
            SetBtnGrpBox.Size = New System.Drawing.Size(205, 103)
            SetBtnGrpBox.Location = New System.Drawing.Point(11, 23)
            TimerGrpBox.Size = New System.Drawing.Size(205, 107)
            TimerGrpBox.Location = New System.Drawing.Point(11, 134)
            BtnTimerLabel.Size = New System.Drawing.Size(135, 18)
            BtnTimerLabel.Location = New System.Drawing.Point(29, -1)
            SecondsLabel.Size = New System.Drawing.Size(63, 17)
            SecondsLabel.Location = New System.Drawing.Point(11, 36)
            timerSecVal.Size = New System.Drawing.Size(67, 22)
            timerSecVal.Location = New System.Drawing.Point(78, 32)
            MinLabel.Size = New System.Drawing.Size(57, 17)
            MinLabel.Location = New System.Drawing.Point(11, 68)
            timerMinVal.Size = New System.Drawing.Size(67, 22)
            timerMinVal.Location = New System.Drawing.Point(78, 65)
            TabPage3.Controls.Add(clearAllBtn)
            ' Smaller fonts fit the 205x103 box. Tab index 0 restores 10.2.
            StdMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
            ManMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
            StdMode.Location = New System.Drawing.Point(7, 32)
            ManMode.Location = New System.Drawing.Point(7, 59)
            BtnTypeLabel.Location = New System.Drawing.Point(29, -1)
            BtnTypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            ' PortsGrpBox, ActBtnGrpBox and DBtnGrpBox are moved between tab indexes 2, 3 and 4,
            ' each with its own size.
            TabPage3.Controls.Add(PortsGrpBox)
            PortsGrpBox.Size = New System.Drawing.Size(217, 215)
            PortsGrpBox.Location = New System.Drawing.Point(229, 25)

            TabPage3.Controls.Add(ActBtnGrpBox)
            ActBtnGrpBox.Size = New System.Drawing.Size(254, 202)
            ActBtnGrpBox.Location = New System.Drawing.Point(461, 25)

            TabPage3.Controls.Add(DBtnGrpBox)
            DBtnGrpBox.Size = New System.Drawing.Size(251, 215)
            DBtnGrpBox.Location = New System.Drawing.Point(729, 25)

            Panel_9_18.Enabled = True
            Panel_6_8.Enabled = False
            Panel_19_21.Enabled = False
            Panel_sirens.Enabled = False

        ElseIf index = 3 Then
            'Disable Options Config
            disableOptions(4)

            ' Set Clicked Button
            clicked_Btn = NullBtn

            'Set myBtn to 30
            myBtn = 30

            setActiveBtns(4)

            TabPage4.Controls.Add(TimerGrpBox)
            TimerGrpBox.Size = New System.Drawing.Size(205, 93)
            TimerGrpBox.Location = New System.Drawing.Point(12, 156)

            TabPage4.Controls.Add(LedFlashGrpBox)
            LedFlashGrpBox.Size = New System.Drawing.Size(206, 134)
            LedFlashGrpBox.Location = New System.Drawing.Point(11, 18)
            FlasherLabel.Location = New System.Drawing.Point(20, -1)

            LedFlashOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            LedFlashOptions.Size = New System.Drawing.Size(180, 105)
            LedFlashOptions.Location = New System.Drawing.Point(13, 26)
            BtnTimerLabel.Size = New System.Drawing.Size(135, 18)
            BtnTimerLabel.Location = New System.Drawing.Point(20, -1)
            SecondsLabel.Size = New System.Drawing.Size(63, 17)
            SecondsLabel.Location = New System.Drawing.Point(20, 27)
            timerSecVal.Size = New System.Drawing.Size(67, 22)
            timerSecVal.Location = New System.Drawing.Point(87, 23)
            MinLabel.Size = New System.Drawing.Size(57, 17)
            MinLabel.Location = New System.Drawing.Point(20, 64)
            timerMinVal.Size = New System.Drawing.Size(67, 22)
            timerMinVal.Location = New System.Drawing.Point(88, 61)
            TabPage4.Controls.Add(clearAllBtn)

            TabPage4.Controls.Add(PortsGrpBox)
            PortsGrpBox.Size = New System.Drawing.Size(217, 229)
            PortsGrpBox.Location = New System.Drawing.Point(229, 18)

            TabPage4.Controls.Add(ActBtnGrpBox)
            ActBtnGrpBox.Size = New System.Drawing.Size(254, 202)
            ActBtnGrpBox.Location = New System.Drawing.Point(460, 18)

            TabPage4.Controls.Add(DBtnGrpBox)
            DBtnGrpBox.Size = New System.Drawing.Size(251, 225)
            DBtnGrpBox.Location = New System.Drawing.Point(728, 18)

            Panel_19_21.Enabled = True
            Panel_sirens.Enabled = False
            Panel_9_18.Enabled = False
            Panel_6_8.Enabled = False

        ElseIf index = 4 Then
            'Disable Options Config
            disableOptions(5)

            ' Set Clicked Button
            clicked_Btn = NullBtn

            'Set myBtn to 30
            myBtn = 30

            setActiveBtns(5)
            ' Clearing the selection raises SelectedIndexChanged when an item was selected. The
            ' handler returns at once for index -1, so myBtn stays 30.
            InputSelectBox.SelectedIndex = -1

            TabPage5.Controls.Add(TimerGrpBox)
            TimerGrpBox.Size = New System.Drawing.Size(214, 97)
            TimerGrpBox.Location = New System.Drawing.Point(11, 154)
            TabPage5.Controls.Add(clearAllBtn)
            TabPage5.Controls.Add(PortsGrpBox)
            PortsGrpBox.Size = New System.Drawing.Size(217, 238)
            PortsGrpBox.Location = New System.Drawing.Point(235, 13)
            TabPage5.Controls.Add(ActBtnGrpBox)
            ActBtnGrpBox.Size = New System.Drawing.Size(254, 205)
            ActBtnGrpBox.Location = New System.Drawing.Point(463, 13)
            TabPage5.Controls.Add(DBtnGrpBox)
            DBtnGrpBox.Size = New System.Drawing.Size(251, 238)
            DBtnGrpBox.Location = New System.Drawing.Point(728, 13)

            Panel_sirens.Enabled = False
            Panel_9_18.Enabled = False
            Panel_6_8.Enabled = False
            ' All four panels are off on this tab. Its buttons are chosen through InputSelectBox
            ' instead.
            Panel_19_21.Enabled = False

        End If
    End Sub

    ''' <summary>Enables programing controls for inputs 8-18.  sets available controls on the form</summary>    
    Private Sub InputSelectBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles InputSelectBox.SelectedIndexChanged
        ' A cleared selection picks no input.
        If InputSelectBox.SelectedIndex = -1 Then Exit Sub

        ' Set local var btnArrPos
        BtnNumVal = InputSelectBox.SelectedIndex + 21

        ' Set Clicked Button
        clicked_Btn = DirectCast(PrgBtnsCol(BtnNumVal + 1), Button)

        ' The save uses the old myBtn, so it must come before myBtn is reassigned below. BtnNumVal
        ' + 1 is the new button, so reselecting the same one does not save, and 0 and 30 mean no
        ' button is being edited.
        If myBtn <> BtnNumVal + 1 And myBtn <> 0 And myBtn <> 30 Then
            saveBtnConfig(myBtn)
        End If

        ' The list index maps to a one-based button number, while BtnNumVal is one less. For
        ' example, index 0 gives BtnNumVal 21 and myBtn 22.
        myBtn = InputSelectBox.SelectedIndex + 22

        'Set flags
        BtnClicked = True
        currBtn = myBtn
        BtnNum = BtnNumVal

        ' 22, 23, 24 and 27 get every group; 25, 26 and 28 get none; 29 gets only the timer.
        If myBtn = 22 Or myBtn = 23 Or myBtn = 24 Or myBtn = 27 Then
            activateAll()
        ElseIf myBtn = 25 Or myBtn = 26 Or myBtn = 28 Then
            Input25_26_28()
        ElseIf myBtn = 29 Then
            input_29()
        End If
        ' ProcBtn gets the one-based currBtn, the number of clicked_Btn.
        ProcBtn(clicked_Btn, currBtn)

        'Check btn 26 is being programmed
        If myBtn = 26 Then
            ' Linked buttons 1 to 5 are the same ones Btn26_Click ticks. Saving right away stores
            ' button 26 without waiting for the next selection.
            deActivateBtns(1, 2, 3, 4, 5)
            saveBtnConfig(myBtn)
        End If
    End Sub
    ''' <summary>Disable some programming objects on form.
    ''' More space for programming options is needed for this button </summary>  
    Private Sub input_29()
        PortsGrpBox.Enabled = False
        ActBtnGrpBox.Enabled = False
        DBtnGrpBox.Enabled = False
        TimerGrpBox.Enabled = True
    End Sub
    ''' <summary>enable objects on form.
    '''  makes all active </summary>
    Private Sub activateAll()
        PortsGrpBox.Enabled = True
        ActBtnGrpBox.Enabled = True
        DBtnGrpBox.Enabled = True
        TimerGrpBox.Enabled = True
    End Sub

    ''' <summary>Changes form objects'  Not Implimented</summary>
    Private Sub Input_22_24()
        PortsGrpBox.Enabled = True
        ActBtnGrpBox.Enabled = True
        DBtnGrpBox.Enabled = True
        TimerGrpBox.Enabled = False
    End Sub

    ''' <summary>Changes form objects, unselects ports and active buttons, disables form objects</summary>   
    Private Sub Input25_26_28()
        PortsGrpBox.Enabled = False
        ActBtnGrpBox.Enabled = False
        DBtnGrpBox.Enabled = False
        TimerGrpBox.Enabled = False
    End Sub

    ''' <summary>Programs 11-18 input buttons</summary>    
    Private Sub Btn23_Click(sender As Object, e As EventArgs)
        ' Set local var btnArrPos
        BtnNumVal = 22

        'Check if disabled btn
        If myBtn <> 23 And myBtn <> 0 And myBtn <> 30 Then
            saveBtnConfig(myBtn)
        End If

        'Set flags
        myBtn = 23
        BtnClicked = True
        currBtn = 23
        ' BtnNum is one less than currBtn because BtnStruct(22) holds BtnID 23.
        BtnNum = 22

        disableFlasher_Siren()
        disableOnOff()
        enableTimer()
    End Sub

    ''' <summary>Programs 12-18 input buttons</summary>    
    Private Sub Btn24_Click(sender As Object, e As EventArgs)
        ' Set local var btnArrPos
        BtnNumVal = 23

        'Check if valid btn - 0 index
        If myBtn <> 24 And myBtn <> 0 Then
            saveBtnConfig(myBtn)
        End If

        'Set flags
        myBtn = 24
        BtnClicked = True
        currBtn = 24
        BtnNum = 23

        ' Set input only configuration
        disableFlasher_Siren()
        disableOnOff()
        enableTimer()
    End Sub

    ''' <summary>Programs 13-18 input buttons</summary>    
    Private Sub Btn25_Click(sender As Object, e As EventArgs)
        ' Set local var btnArrPos
        BtnNumVal = 24

        'Check if valid btn - 0 index
        If myBtn <> 25 And myBtn <> 0 And myBtn <> 30 Then
            saveBtnConfig(myBtn)
        End If

        'Set flags
        myBtn = 25
        BtnClicked = True
        ' BtnInputOnly below disables SirenTonesGrpBox, so the group must be re-enabled after it,
        ' not before.
        SirenOnly()
        currBtn = 25
        BtnNum = 24

        'setup config for red / white button
        BtnInputOnly()
        SirenTonesGrpBox.Enabled = True
        disableOnOff()
        ' Option 4 matches the SirenValue of 4 that initProg stores in BtnStruct(24), the struct
        ' for button 25.
        SirenOptions.SetSelected(4, True)
        disableTimer()
    End Sub

    ''' <summary>Programs 14-18 input buttons</summary>    
    Private Sub Btn26_Click(sender As Object, e As EventArgs)
        ' Set local var btnArrPos
        BtnNumVal = 25

        'Check if valid btn - 0 index
        If myBtn <> 26 And myBtn <> 0 And myBtn <> 30 Then
            saveBtnConfig(myBtn)
        End If

        'Set flags
        myBtn = 26
        BtnClicked = True
        currBtn = 26
        BtnNum = 25

        ' Configure Screen
        disableALL()
        ' DBtnCol 1 to 5 mirror BtnStruct(25).DBtns(0) to DBtns(4), which initProg sets to True.
        DBtnCol(1).checked = True
        DBtnCol(2).checked = True
        DBtnCol(3).checked = True
        DBtnCol(4).checked = True
        DBtnCol(5).checked = True
    End Sub
    ''' <summary>Ticks the Unassign boxes of the given buttons</summary>
    Private Sub deActivateBtns(ByVal ParamArray buttons() As Integer)
        For Each btn As Integer In buttons
            DBtnCol(btn).checked = True
        Next
    End Sub

    ''' <summary>disable objects on form.
    '''  makes all in-active </summary>
    Private Sub disableALL()
        PortsGrpBox.Enabled = False
        ActBtnGrpBox.Enabled = False
        DBtnGrpBox.Enabled = False
        TimerGrpBox.Enabled = False
    End Sub

    ''' <summary>Programs 15-18 input buttons</summary>    
    Private Sub Btn27_Click(sender As Object, e As EventArgs)
        ' Set local var btnArrPos
        BtnNumVal = 26

        'Check if valid btn - 0 index
        If myBtn <> 27 And myBtn <> 0 And myBtn <> 30 Then
            saveBtnConfig(myBtn)
        End If

        'Set flags
        myBtn = 27
        BtnClicked = True
        currBtn = 27
        BtnNum = 26


        disableFlasher_Siren()
        disableOnOff()
        enableTimer()
    End Sub
    ''' <summary>Programs 16-18 input buttons</summary>    
    Private Sub Btn28_Click(sender As Object, e As EventArgs)
        ' Set local var btnArrPos
        BtnNumVal = 27

        'Check if valid btn - 0 index
        If myBtn <> 28 And myBtn <> 0 And myBtn <> 30 Then
            saveBtnConfig(myBtn)
        End If

        'Set flags
        myBtn = 28
        BtnClicked = True
        currBtn = 28
        BtnNum = 27

        BtnInputOnly()
        disableOnOff()
        disableTimer()
    End Sub

    ''' <summary>Programs 17-18 input buttons</summary>    
    Private Sub Btn29_Click(sender As Object, e As EventArgs)
        ' Set local var btnArrPos
        BtnNumVal = 28

        'Check if valid btn - 0 index
        If myBtn <> 29 And myBtn <> 0 And myBtn <> 30 Then
            saveBtnConfig(myBtn)
        End If

        'Set flags
        myBtn = 29
        BtnClicked = True
        currBtn = 29
        BtnNum = 28

        ' Set input only configuration
        BtnInputOnly()
        disableOnOff()
        enableTimer()
    End Sub

    ''' <summary>Enables programing control on btns 11-18</summary>
    Private Sub enableTimer()
        TimerGrpBox.Enabled = True
    End Sub

    ''' <summary>Disables the button timer</summary>
    Private Sub disableTimer()
        TimerGrpBox.Enabled = False
    End Sub

    ''' <summary>Sets programing options on programm Form</summary>
    Private Sub disableOnOff()
        ' StdMode is cleared as well as disabled, so a button set up here is not left in standard
        ' mode.
        StdMode.Checked = False
        StdMode.Enabled = False
    End Sub

    ''' <summary>Sets form for flasher light only</summary>    
    Private Sub flasherOnly()

        LedFlashGrpBox.Enabled = True
        LedFlashOptions.Enabled = True
        SetBtnGrpBox.Enabled = False
        SirenTonesGrpBox.Enabled = False
        PortsGrpBox.Enabled = False
        ActBtnGrpBox.Enabled = False
        DBtnGrpBox.Enabled = False
    End Sub

    ''' <summary>Sets form for siren tones only</summary>
    Private Sub SirenOnly()
        SirenTonesGrpBox.Enabled = True
        SirenOptions.Enabled = True
        SetBtnGrpBox.Enabled = False
        LedFlashGrpBox.Enabled = False
        PortsGrpBox.Enabled = False
        ActBtnGrpBox.Enabled = False
        DBtnGrpBox.Enabled = False
    End Sub

    ''' <summary>Sets available Form options for input button</summary>    
    Private Sub disableFlasher_Siren()
        ' TimerGrpBox and LedFlashOptions are not touched here, so they keep whatever state the
        ' previous selection left.
        SetBtnGrpBox.Enabled = True
        SirenTonesGrpBox.Enabled = False
        LedFlashGrpBox.Enabled = False
        PortsGrpBox.Enabled = True
        ActBtnGrpBox.Enabled = True
        DBtnGrpBox.Enabled = False
    End Sub

    ''' <summary>Sets available Form options for input button</summary>  
    Private Sub disable_Siren()
        SetBtnGrpBox.Enabled = True
        SirenTonesGrpBox.Enabled = False
        LedFlashGrpBox.Enabled = True
        LedFlashOptions.Enabled = True
        PortsGrpBox.Enabled = True
        ActBtnGrpBox.Enabled = True
        DBtnGrpBox.Enabled = False


    End Sub


    ''' <summary>Sets available Form options for input button</summary>   
    Private Sub BtnInputOnly()
        ' TimerGrpBox is not touched, so its state depends on the previously selected button.
        SetBtnGrpBox.Enabled = True
        SirenTonesGrpBox.Enabled = False
        PortsGrpBox.Enabled = False
        ActBtnGrpBox.Enabled = False
        DBtnGrpBox.Enabled = False
        LedFlashGrpBox.Enabled = False
    End Sub

    ''' <summary>Begins execution of program and setup components</summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        initProg()
    End Sub

    ''' <summary>Initialize objects and feedback components</summary>
    Private Sub initProg()
        ' This matches the tab index 0 state set in ActBtnTab_Click, so the form opens as if the first
        ' tab were clicked.
        disableOptions(1)
        Panel_sirens.Enabled = True
        Panel_9_18.Enabled = False
        Panel_6_8.Enabled = False
        Panel_19_21.Enabled = False

        'Create Collections
        CreateConfigColl()
        CreateBtnColl()

        ' Setup Button struct with its defaults
        SetDefaultConfig()

        ' Save default 
        InitializeSaveBtnStruct()

        ' Setup USB device listing object to enumerate HID devices
        usbDevices = New CyUSB.USBDeviceList(CyConst.DEVICES_HID)

        ' Both handlers are attached before the first lookup, so the status also follows boards
        ' that are plugged in or removed later.
        If (usbDevices Is Nothing = False) Then
            ' Attach and remove both re-run SetDevice, which searches again by VID and PID.
            ' Plugging or unplugging some other HID device therefore leaves the status correct.
            AddHandler usbDevices.DeviceAttached, AddressOf Me.usbDevices_DeviceAttached
            AddHandler usbDevices.DeviceRemoved, AddressOf Me.usbDevices_DeviceRemoved

            ' propagate the attached device to the device global
            connected = SetDevice()
        End If

        ' Set default config
        setActiveBtns(1)

        ' setup default clicked button variable
        clicked_Btn = Button1

    End Sub

    ''' <summary>A new configuration: every button at its defaults and no file open</summary>
    Private Sub SetDefaultConfig()
        ' Set form title
        Me.Text = "IXLATO IntelliSiren™ -- Untitled File"

        currFilePath = Nothing
        fileLoaded = False

        ' Setup Button struct
        InitializeBtnStruct()

        ' Set Other btns as input
        BtnStruct(19).BtnActionType = 1
        BtnStruct(20).BtnActionType = 1
        BtnStruct(21).BtnActionType = 1
        BtnStruct(22).BtnActionType = 1
        BtnStruct(23).BtnActionType = 1
        BtnStruct(24).BtnActionType = 1
        BtnStruct(25).BtnActionType = 1
        BtnStruct(26).BtnActionType = 1
        BtnStruct(28).BtnActionType = 1

        ' Set Default configuration
        BtnStruct(24).SirenValue = 4
        BtnStruct(25).DBtns(0) = True
        BtnStruct(25).DBtns(1) = True
        BtnStruct(25).DBtns(2) = True
        BtnStruct(25).DBtns(3) = True
        BtnStruct(25).DBtns(4) = True
    End Sub

    ''' <summary>Enables the option boxes of a button group: 1 sirens, 2 flashers, 3 and 4 the
    ''' outputs, linked buttons and timer, 4 with the flashers too</summary>
    Private Sub enableOptions(ByVal group As Integer)
        If group = 1 Then
            SirenOnly()
            SetBtnGrpBox.Enabled = True
        ElseIf group = 2 Then
            flasherOnly()
        Else
            activateAll()
            If group = 3 Then
                SetBtnGrpBox.Enabled = True
            Else
                LedFlashGrpBox.Enabled = True
                LedFlashOptions.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>Disables the option boxes until a button is picked. The input list of tab 5 is
    ''' not among them, so inputs can still be picked there.</summary>
    Private Sub disableOptions(ByVal tab As Integer)
        disableControls()
        disableALL()
        SetBtnGrpBox.Enabled = False
        LedFlashGrpBox.Enabled = False
    End Sub

    Private Sub disableControls()
        SirenTonesGrpBox.Enabled = False
        LedFlashOptions.Enabled = False
        SirenOptions.Enabled = False
        PortsGrpBox.Enabled = False
        DBtnGrpBox.Enabled = False
        ActBtnGrpBox.Enabled = False

    End Sub

    ''' <summary>Disables Form when USB device detached</summary>
    ''' <param name="sender">event sender by system</param>
    ''' <param name="e">arguments sent by system</param>
    Private Sub usbDevices_DeviceRemoved(ByVal sender As Object, ByVal e As EventArgs)
        connected = SetDevice()
    End Sub

    ''' <summary>Enables program form when USB deice attached</summary>
    ''' <param name="sender">event sender by system</param>
    ''' <param name="e">arguments sent by system</param>
    Private Sub usbDevices_DeviceAttached(ByVal sender As Object, ByVal e As System.EventArgs)
        connected = SetDevice()

    End Sub

    ''' <summary>Sets Board configuration</summary>
    Private Function SetDevice() As Boolean
        ' Enumerate the attached USB devices by their VID / PID pairs
        IxlatoUSBDevice = usbDevices(VID, PID)
        ' usbDevices(VID, PID) gives Nothing when no attached HID device matches, and that case
        ' shows the disconnected state.
        If IxlatoUSBDevice Is Nothing = False Then
            StatusBar.Text = IxlatoUSBDevice.Product.ToString() + " Connected"
            ToolStripStatusLabel1.Image = My.Resources.camera_test
            ToolStripButton1.Enabled = True
            PrgToolStripBtn.Enabled = True
            miniLight1.BackColor = Color.Lime
            miniLight2.BackColor = Color.Lime
            miniLight3.BackColor = Color.Lime
            miniLight4.BackColor = Color.Lime
            miniLight5.BackColor = Color.Lime
            miniLight6.BackColor = Color.Lime
            miniLight7.BackColor = Color.Lime
            miniLight8.BackColor = Color.Lime
            ' Refresh repaints right away so the new status shows at once.
            Refresh()

            Return True
        Else
            StatusBar.Text = "Device Disconnected"
            ToolStripStatusLabel1.Image = My.Resources.no
            ToolStripButton1.Enabled = False
            PrgToolStripBtn.Enabled = False
            StatusStrip1.BackColor = Color.White
            miniLight1.BackColor = Color.White
            miniLight2.BackColor = Color.White
            miniLight3.BackColor = Color.White
            miniLight4.BackColor = Color.White
            miniLight5.BackColor = Color.White
            miniLight6.BackColor = Color.White
            miniLight7.BackColor = Color.White
            miniLight8.BackColor = Color.White

            Refresh()
            Return False
        End If

    End Function

    ''' <summary>Initializes button config structures</summary>
    Private Sub InitializeBtnStruct()
        ' Initialize structures settings to default
        BtnStruct(0).Initialize()
        BtnStruct(1).Initialize()
        BtnStruct(2).Initialize()
        BtnStruct(3).Initialize()
        BtnStruct(4).Initialize()
        BtnStruct(5).Initialize()
        BtnStruct(6).Initialize()
        BtnStruct(7).Initialize()
        BtnStruct(8).Initialize()
        BtnStruct(9).Initialize()
        BtnStruct(10).Initialize()
        BtnStruct(11).Initialize()
        BtnStruct(12).Initialize()
        BtnStruct(13).Initialize()
        BtnStruct(14).Initialize()
        BtnStruct(15).Initialize()
        BtnStruct(16).Initialize()
        BtnStruct(17).Initialize()
        BtnStruct(18).Initialize()
        BtnStruct(19).Initialize()
        BtnStruct(20).Initialize()
        BtnStruct(21).Initialize()
        BtnStruct(22).Initialize()
        BtnStruct(23).Initialize()
        BtnStruct(24).Initialize()
        BtnStruct(25).Initialize()
        BtnStruct(26).Initialize()
        BtnStruct(27).Initialize()
        BtnStruct(28).Initialize()
        TestStruct.Initialize()

        ' BtnID is one-based while the array is zero-based. BtnStruct(0) gets ID 1 and
        ' BtnStruct(28) gets ID 29.
        For i As Integer = 1 To 29 Step 1
            BtnStruct(i - 1).BtnID = i
        Next

    End Sub

    ''' <summary>Initializes save button config arrays</summary>
    Private Sub InitializeSaveBtnStruct()
        SaveBtnStruct(0).Initialize()
        SaveBtnStruct(1).Initialize()
        SaveBtnStruct(2).Initialize()
        SaveBtnStruct(3).Initialize()
        SaveBtnStruct(4).Initialize()
        SaveBtnStruct(5).Initialize()
        SaveBtnStruct(6).Initialize()
        SaveBtnStruct(7).Initialize()
        SaveBtnStruct(8).Initialize()
        SaveBtnStruct(9).Initialize()
        SaveBtnStruct(10).Initialize()
        SaveBtnStruct(11).Initialize()
        SaveBtnStruct(12).Initialize()
        SaveBtnStruct(13).Initialize()
        SaveBtnStruct(14).Initialize()
        SaveBtnStruct(15).Initialize()
        SaveBtnStruct(16).Initialize()
        SaveBtnStruct(17).Initialize()
        SaveBtnStruct(18).Initialize()
        SaveBtnStruct(19).Initialize()
        SaveBtnStruct(20).Initialize()
        SaveBtnStruct(21).Initialize()
        SaveBtnStruct(22).Initialize()
        SaveBtnStruct(23).Initialize()
        SaveBtnStruct(24).Initialize()
        SaveBtnStruct(25).Initialize()
        SaveBtnStruct(26).Initialize()
        SaveBtnStruct(27).Initialize()
        SaveBtnStruct(28).Initialize()

        ' This uses the same numbering as BtnStruct, so SaveBtnStruct(n) holds BtnID n + 1.
        For i As Integer = 1 To 29 Step 1
            SaveBtnStruct(i - 1).BtnID = i
        Next

    End Sub

    ''' <summary>Disable buttons for programing of active btn</summary>
    ''' <param name="currBtn">current active button</param>
    Private Sub DisableBtns(ByVal currBtn As Integer)
        ' PrgBtnsCol is indexed from 1 to 29 here. Only currBtn stays enabled, and a currBtn
        ' outside 1 to 29 disables all of them.
        For index As Integer = 1 To 29 Step 1
            If index <> currBtn Then
                PrgBtnsCol(index).enabled = False
            End If
        Next
    End Sub

    ''' <summary>Enables btns for programing of active btn</summary>
    Private Sub EnableBtns()
        For index As Integer = 1 To 29 Step 1
            PrgBtnsCol(index).enabled = True

        Next
    End Sub

    ''' <summary>Sets config for programing input btns</summary>
    Private Sub InputEnableConfig()
        ' Input buttons run only in ManMode. StdMode is forced off and locked.
        SirenTonesGrpBox.Enabled = True
        LedFlashOptions.Enabled = True
        SirenOptions.Enabled = True
        PortsGrpBox.Enabled = True
        ActBtnGrpBox.Enabled = True
        DBtnGrpBox.Enabled = True
        StdMode.Enabled = False
        StdMode.Checked = False
        ManMode.Enabled = True
    End Sub

    ''' <summary>Configures form for programing button</summary>
    Private Sub MBtnConfig()
        ' ManMode is both checked and left enabled, while StdMode is cleared and locked, so
        ' exactly one mode is set.
        PortsGrpBox.Enabled = True
        ActBtnGrpBox.Enabled = True
        ManMode.Enabled = True
        ManMode.Checked = True
        StdMode.Checked = False
        StdMode.Enabled = False
        DBtnGrpBox.Enabled = False

    End Sub


End Class

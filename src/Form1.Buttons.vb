' Keeps track of which of 21 program buttons is selected and swaps each button's background bitmap
' between resource-named "_clicked" and "_active" states as buttons are clicked or the pointer
' leaves them. Each click handler follows the same order: it stores the sender in clicked_Btn,
' sets the zero-based BtnNumVal, enables one option group and shows the clicked image. It then
' saves the previously selected button's configuration and restores that button's active image,
' and finally updates myBtn, currBtn, BtnNum and BtnClicked before handing the button to ProcBtn.
' myBtn holds the one-based number of the selected button, with 0 meaning none, and the
' mouse-leave handler reads it to decide which image each button shows. A lazily filled image
' array is disposed when the form closes, and a helper disables buttons from a flag array.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '************************************************************
    ' Declarations section
    '************************************************************

    'BtnNum is a integer that pairs with the variable organization ex. BtnNum = 4-> btnVar5

    'BtnNumVal is a integer that pairs with the variable organization ex. BtnNumVal = 4-> btnVar4


#Region "Control Mouse events"


#Region "MouseLeave"

    ' Mouse on Button Up and Down
    Private Sub BtnMouseLeave(sender As Object, e As EventArgs) Handles Button18.MouseLeave,
                                                                        Button17.MouseLeave,
                                                                        Button16.MouseLeave,
                                                                        Button15.MouseLeave,
                                                                        Button14.MouseLeave,
                                                                        Button13.MouseLeave,
                                                                        Button12.MouseLeave,
                                                                        Button11.MouseLeave,
                                                                        Button10.MouseLeave,
                                                                        Button9.MouseLeave,
                                                                        Button8.MouseLeave,
                                                                        Button6.MouseLeave,
                                                                        Button7.MouseLeave,
                                                                        Button21.MouseLeave,
                                                                        Button19.MouseLeave,
                                                                        Button20.MouseLeave,
                                                                        Button5.MouseLeave,
                                                                        Button4.MouseLeave,
                                                                        Button3.MouseLeave,
                                                                        Button2.MouseLeave,
                                                                        Button1.MouseLeave


        ' Every event wired to this handler comes from a Button, so the cast holds; any other
        ' sender would throw InvalidCastException.
        Dim thisBtn As Button = CType(sender, Button)
        Dim buttonNum = Nothing

        ' myBtn is the one-based number of the selected button, and 0 means nothing has been
        ' clicked yet, so in that case the button that was left simply falls back to its active
        ' image.
        If myBtn > 0 Then
            ' The pointer left a button other than the selected one; PrgBtnsCol is indexed by the
            ' same one-based number that myBtn holds.
            If PrgBtnsCol(myBtn).Name.ToString.Equals(thisBtn.Name.ToString) = False Then
                ' Substring(6) skips the six letters of "Button", so "Button12" yields "12", which
                ' is spliced into resource names such as "btn12_clicked".
                buttonNum = clicked_Btn.Name.Substring(6)
                If Not clicked_Btn.BackgroundImage Is Nothing Then
                    ' The old bitmap is disposed before it is replaced, freeing its GDI handle,
                    ' because a fresh bitmap is fetched from resources rather than the old one
                    ' being reused.
                    clicked_Btn.BackgroundImage.Dispose()
                End If
                ' Re-applies the clicked image to the selected button so it stays marked while
                ' other buttons are hovered.
                clicked_Btn.BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & buttonNum.ToString() & "_clicked"), System.Drawing.Bitmap)
                buttonNum = thisBtn.Name.Substring(6)
                If Not thisBtn.BackgroundImage Is Nothing Then
                    thisBtn.BackgroundImage.Dispose()
                End If

                ' The button that was left is not the selected one, so it returns to its active
                ' image.
                thisBtn.BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & buttonNum.ToString() & "_active"), System.Drawing.Bitmap)
            Else
                ' Leaving the selected button itself keeps it in the clicked state.
                buttonNum = thisBtn.Name.Substring(6)
                If Not thisBtn.BackgroundImage Is Nothing Then
                    thisBtn.BackgroundImage.Dispose()
                End If
                thisBtn.BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & buttonNum.ToString() & "_clicked"), System.Drawing.Bitmap)
            End If
        Else '"no button clicked"
            buttonNum = thisBtn.Name.Substring(6)
            If Not thisBtn.BackgroundImage Is Nothing Then
                thisBtn.BackgroundImage.Dispose()
            End If
            thisBtn.BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & buttonNum.ToString() & "_active"), System.Drawing.Bitmap)
        End If
    End Sub

    Private Sub SetBackgroundImage(btn As Button, index As Integer)
        ' Assigns the cached instance directly, so two buttons given the same index share one
        ' Image object.
        btn.BackgroundImage = GetImage(index)
    End Sub

    Private Function GetImage(index As Integer) As Image
        ' images is indexed from 0, and a slot holding Nothing means that resource has not been
        ' loaded yet.
        Dim result = images(index)
        If result Is Nothing Then
            ' The resource name is "Image1" followed by index + 1, so index 0 loads "Image11" and
            ' index 4 loads "Image15"; storing the result means later calls return the same
            ' object.
            result = CType(My.Resources.ResourceManager.GetObject("Image1" & CStr((index + 1))), Image)
            images(index) = result
        End If
        Return result
    End Function

    ''' <summary>
    ''' Images stay in the cache for the life of the form and are released here; slots that were
    ''' never requested are still Nothing and are skipped.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        For Each image As Image In images
            If image IsNot Nothing Then
                image.Dispose()
            End If
        Next
    End Sub
#End Region

#Region "Button Clicked"
    ''' <summary>
    ''' Selects Button1 to Button9, on the pattern of Btn10_Click. The number comes from the
    ''' control's name: Buttons 1 to 5 use option group 1, 6 to 8 group 2 and 9 group 3.
    ''' </summary>
    Private Sub Btn1_9_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click,
                                                                       Button4.Click, Button5.Click, Button6.Click,
                                                                       Button7.Click, Button8.Click, Button9.Click
        ' clicked_Btn keeps the sender so BtnMouseLeave can repaint it while another button is
        ' hovered.
        clicked_Btn = CType(sender, Button)
        ' The number is parsed from the control name, e.g. "Button7" gives 7, so each handled
        ' control must keep the "ButtonN" naming or CInt fails.
        Dim thisBtn As Integer = CInt(clicked_Btn.Name.Substring(6))
        ' BtnNumVal is zero-based, so Button7 stores 6.
        BtnNumVal = thisBtn - 1
        If thisBtn <= 5 Then
            enableOptions(1)
        ElseIf thisBtn <= 8 Then
            enableOptions(2)
        Else
            enableOptions(3)
        End If

        ' Button9 shares the btn9_18_clicked bitmap with Buttons 10 to 18 instead of using a
        ' per-number resource.
        If thisBtn = 9 Then
            clicked_Btn.BackgroundImage = My.Resources.btn9_18_clicked
        Else
            clicked_Btn.BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & thisBtn.ToString() & "_clicked"), System.Drawing.Bitmap)
        End If

        ' Saving and repainting happen only when the previous selection is a different button and
        ' is neither 0 nor 30, so re-clicking the selected button skips the save and keeps its
        ' clicked image.
        If (myBtn <> thisBtn) And (myBtn <> 0) And (myBtn <> 30) Then
            ' This must run before myBtn is overwritten below, because myBtn still names the
            ' button being left.
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            ' The previous button drops from clicked back to active; for example, leaving Button3
            ' loads "btn3_active".
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        ' myBtn and currBtn hold the one-based number and BtnNum holds the zero-based one; all are
        ' set before ProcBtn so it sees the new selection.
        myBtn = thisBtn
        BtnClicked = True
        currBtn = thisBtn
        BtnNum = thisBtn - 1

        ' ProcBtn receives both the control and its one-based number.
        Call Me.ProcBtn(clicked_Btn, currBtn)
    End Sub

    ''' <summary>
    ''' Button10 has its own handler with fixed numbers: one-based 10, zero-based 9 and option group
    ''' 3.
    ''' </summary>
    Private Sub Btn10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        clicked_Btn = CType(sender, Button)
        BtnNumVal = 9
        enableOptions(3)

        ' Uses the clicked image shared by Buttons 9 to 18.
        Button10.BackgroundImage = My.Resources.btn9_18_clicked

        ' Here the previous selection is saved whenever it is nonzero and not 10.
        If (myBtn <> 10) And (myBtn <> 0) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        ' The new selection is recorded only after the old one has been saved and repainted.
        myBtn = 10
        BtnClicked = True
        currBtn = 10
        BtnNum = 9

        Call Me.ProcBtn(Button10, currBtn)
    End Sub
    ''' <summary>
    ''' Same sequence for Button11: zero-based 10 and option group 3.
    ''' </summary>
    Private Sub Btn11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        clicked_Btn = CType(sender, Button)
        BtnNumVal = 10
        enableOptions(3)

        Button11.BackgroundImage = My.Resources.btn9_18_clicked

        If (myBtn <> 11) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 11
        BtnClicked = True
        currBtn = 11
        BtnNum = 10

        Call Me.ProcBtn(Button11, currBtn)
    End Sub
    ''' <summary>
    ''' Button12: zero-based 11 and option group 3; its guard checks only for 0 and 12 before saving
    ''' the previous selection.
    ''' </summary>
    Private Sub Btn12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        clicked_Btn = CType(sender, Button)
        BtnNumVal = 11
        enableOptions(3)

        Button12.BackgroundImage = My.Resources.btn9_18_clicked

        If (myBtn <> 12) And (myBtn <> 0) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 12
        BtnClicked = True
        currBtn = 12
        BtnNum = 11

        Call Me.ProcBtn(Button12, currBtn)
    End Sub
    ''' <summary>
    ''' Button13: zero-based 12 and option group 3.
    ''' </summary>
    Private Sub Btn13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        clicked_Btn = CType(sender, Button)
        BtnNumVal = 12
        enableOptions(3)

        Button13.BackgroundImage = My.Resources.btn9_18_clicked

        If (myBtn <> 13) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 13
        BtnClicked = True
        currBtn = 13
        BtnNum = 12

        Call Me.ProcBtn(Button13, currBtn)

    End Sub
    ''' <summary>
    ''' Button14: zero-based 13 and option group 3.
    ''' </summary>
    Private Sub Btn14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        clicked_Btn = CType(sender, Button)
        BtnNumVal = 13
        enableOptions(3)

        Button14.BackgroundImage = My.Resources.btn9_18_clicked

        If (myBtn <> 14) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 14
        BtnClicked = True
        currBtn = 14
        BtnNum = 13

        Call Me.ProcBtn(Button14, currBtn)
    End Sub
    ''' <summary>
    ''' Button15: zero-based 14 and option group 3.
    ''' </summary>
    Private Sub Btn15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        clicked_Btn = CType(sender, Button)
        BtnNumVal = 14
        enableOptions(3)

        Button15.BackgroundImage = My.Resources.btn9_18_clicked

        If (myBtn <> 15) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 15
        BtnClicked = True
        currBtn = 15
        BtnNum = 14

        Call Me.ProcBtn(Button15, currBtn)
    End Sub
    ''' <summary>
    ''' Button16: zero-based 15 and option group 3.
    ''' </summary>
    Private Sub Btn16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        clicked_Btn = CType(sender, Button)
        BtnNumVal = 15
        enableOptions(3)

        Button16.BackgroundImage = My.Resources.btn9_18_clicked

        If (myBtn <> 16) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 16
        BtnClicked = True
        currBtn = 16
        BtnNum = 15

        Call Me.ProcBtn(Button16, currBtn)
    End Sub
    ''' <summary>
    ''' Button17: zero-based 16 and option group 3.
    ''' </summary>
    Private Sub Btn17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        clicked_Btn = CType(sender, Button)
        BtnNumVal = 16
        enableOptions(3)

        Button17.BackgroundImage = My.Resources.btn9_18_clicked

        If (myBtn <> 17) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 17
        BtnClicked = True
        currBtn = 17
        BtnNum = 16

        Call Me.ProcBtn(Button17, currBtn)
    End Sub
    ''' <summary>
    ''' Button18 is the last button to use option group 3 and the shared btn9_18_clicked image; its
    ''' zero-based number is 17.
    ''' </summary>
    Private Sub Btn18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        clicked_Btn = CType(sender, Button)
        BtnNumVal = 17
        enableOptions(3)

        Button18.BackgroundImage = My.Resources.btn9_18_clicked

        If (myBtn <> 18) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 18
        BtnClicked = True
        currBtn = 18
        BtnNum = 17

        Call Me.ProcBtn(Button18, currBtn)

    End Sub
    ''' <summary>
    ''' Buttons 19 to 21 switch to option group 4 and each has its own clicked bitmap rather than
    ''' the shared one.
    ''' </summary>
    Private Sub Btn19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        clicked_Btn = CType(sender, Button)

        'change button background of only the btn clicked
        Button19.BackgroundImage = My.Resources.btn19_clicked
        BtnNumVal = 18
        enableOptions(4)

        ' As in the other handlers, the previous button is saved and reset to its active image
        ' before myBtn moves to 19.
        If (myBtn <> 19) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If


        myBtn = 19
        BtnClicked = True
        currBtn = 19
        BtnNum = 18

        Call Me.ProcBtn(Button19, currBtn)

    End Sub
    ''' <summary>
    ''' Button20: zero-based 19 and option group 4.
    ''' </summary>
    Private Sub Btn20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        clicked_Btn = CType(sender, Button)

        'change button background of only the btn clicked
        Button20.BackgroundImage = My.Resources.btn20_clicked
        BtnNumVal = 19
        enableOptions(4)

        If (myBtn <> 20) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 20
        BtnClicked = True
        currBtn = 20
        BtnNum = 19

        Call Me.ProcBtn(Button20, currBtn)
    End Sub
    ''' <summary>
    ''' Button21 is the highest number handled here; its zero-based number is 20.
    ''' </summary>
    Private Sub Btn21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        clicked_Btn = CType(sender, Button)

        'change button background of only the btn clicked
        Button21.BackgroundImage = My.Resources.btn21_clicked
        BtnNumVal = 20
        enableOptions(4)

        ' The previous selection, read from myBtn before it becomes 21, is saved here.
        If (myBtn <> 21) And (myBtn <> 0) And (myBtn <> 30) Then
            saveBtnConfig(myBtn)
            If PrgBtnsCol(myBtn).BackgroundImage Is Nothing = False Then
                PrgBtnsCol(myBtn).BackgroundImage.Dispose()
            End If
            PrgBtnsCol(myBtn).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & myBtn.ToString() & "_active"), System.Drawing.Bitmap)
        End If

        myBtn = 21
        BtnClicked = True
        currBtn = 21
        BtnNum = 20

        Call Me.ProcBtn(Button21, currBtn)

    End Sub
#End Region

#Region "Helper Functions"

    ' Function disablebuttons
    Private Sub disableButtons(ByRef disableBtns() As Integer)

        ' The array is only read, never modified, even though it is passed ByRef.
        Dim i As Integer = 0

        ' Walks indexes 0 to 21, so disableBtns must have at least 22 elements or indexing throws
        ' IndexOutOfRangeException.
        While i < 22
            ' Only a flag of exactly 1 disables a button; any other value leaves the button's
            ' Enabled state unchanged, so this routine never re-enables a button. For example,
            ' disableBtns(3) = 1 disables PrgBtnsCol(3).
            If disableBtns(i) = 1 Then

                PrgBtnsCol(i).enabled = False
            End If
            i += 1
        End While

    End Sub

#End Region
#End Region

End Class

' Switches the form's program buttons between highlighted and normal artwork so that the buttons
' for one selected mode look active. It uses the shared collection PrgBtnsCol, indexed 1 to 21,
' and pulls each button's bitmap from the project's resources by a key built from the button's
' name. Every branch sets all 21 buttons, so the previous highlight is always cleared.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' BtnType picks the active block: 1 lights 1–5, 2 lights 6–8, 3 lights 9–18, 4 lights 19–21
    ''' and 5 lights none. Any other value leaves every image unchanged.
    ''' </summary>
    Private Sub setActiveBtns(ByVal BtnType As Integer)
        Dim Btn_b, Btn_o, Btn_heater, Indx As Integer
        Dim fileName As Object = Nothing

        If BtnType = 1 Then ' Chronomix
            For Btn_b = 1 To 5
                ' The key is "btn" plus the name without its first six characters, e.g. a name
                ' "button3" gives "3", so the keys are "btn3" and "btn3_active"; a name shorter
                ' than six characters throws.
                fileName = PrgBtnsCol(Btn_b).Name.Substring(6)
                ' The old bitmap is disposed before replacement so repeated mode switches do not
                ' pile up undisposed GDI images.
                If PrgBtnsCol(Btn_b).backgroundImage IsNot Nothing Then PrgBtnsCol(Btn_b).backgroundImage.Dispose()
                ' If no resource has this key, GetObject returns Nothing and the button ends up
                ' with no background image.
                PrgBtnsCol(Btn_b).backgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString() & "_active"), Bitmap)
            Next
            ' Every index not lit in a branch gets its plain image, which clears whichever block
            ' was highlighted before.
            For Btn_o = 6 To 21
                fileName = PrgBtnsCol(Btn_o).Name.Substring(6)
                If PrgBtnsCol(Btn_o).backgroundImage IsNot Nothing Then PrgBtnsCol(Btn_o).backgroundImage.Dispose()
                PrgBtnsCol(Btn_o).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString()), Bitmap)
            Next

        ElseIf BtnType = 2 Then ' Heater
            ' The lit block sits in the middle here, so the plain images are set in two ranges,
            ' 1–5 and 9–21.
            For Btn_heater = 6 To 8
                fileName = PrgBtnsCol(Btn_heater).Name.Substring(6)
                If PrgBtnsCol(Btn_heater).backgroundImage IsNot Nothing Then PrgBtnsCol(Btn_heater).backgroundImage.Dispose()
                PrgBtnsCol(Btn_heater).backgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString() & "_active"), Bitmap)
            Next
            For Indx = 1 To 5
                fileName = PrgBtnsCol(Indx).Name.Substring(6)
                If PrgBtnsCol(Indx).backgroundImage IsNot Nothing Then PrgBtnsCol(Indx).backgroundImage.Dispose()
                PrgBtnsCol(Indx).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString()), Bitmap)
            Next
            For Indx = 9 To 21
                fileName = PrgBtnsCol(Indx).Name.Substring(6)
                If PrgBtnsCol(Indx).backgroundImage IsNot Nothing Then PrgBtnsCol(Indx).backgroundImage.Dispose()
                PrgBtnsCol(Indx).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString()), Bitmap)
            Next

        ElseIf BtnType = 3 Then ' man boost
            ' Buttons 9–18 are lit, and the plain images go to 1–8 and 19–21.
            For Btn_b = 9 To 18
                fileName = PrgBtnsCol(Btn_b).Name.Substring(6)
                If PrgBtnsCol(Btn_b).backgroundImage IsNot Nothing Then PrgBtnsCol(Btn_b).backgroundImage.Dispose()
                PrgBtnsCol(Btn_b).backgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString() & "_active"), Bitmap)
            Next
            For Btn_o = 1 To 8
                fileName = PrgBtnsCol(Btn_o).Name.Substring(6)
                If PrgBtnsCol(Btn_o).backgroundImage IsNot Nothing Then PrgBtnsCol(Btn_o).backgroundImage.Dispose()
                PrgBtnsCol(Btn_o).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString()), Bitmap)
            Next
            For Indx = 19 To 21
                fileName = PrgBtnsCol(Indx).Name.Substring(6)
                If PrgBtnsCol(Indx).backgroundImage IsNot Nothing Then PrgBtnsCol(Indx).backgroundImage.Dispose()
                PrgBtnsCol(Indx).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString()), Bitmap)
            Next

        ElseIf BtnType = 4 Then ' timed Oscillator
            ' The last three buttons are lit and the first eighteen get plain images.
            For Indx = 19 To 21
                fileName = PrgBtnsCol(Indx).Name.Substring(6)
                If PrgBtnsCol(Indx).backgroundImage IsNot Nothing Then PrgBtnsCol(Indx).backgroundImage.Dispose()
                PrgBtnsCol(Indx).backgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString() & "_active"), Bitmap)
            Next
            For Indx = 1 To 18
                fileName = PrgBtnsCol(Indx).Name.Substring(6)
                If PrgBtnsCol(Indx).backgroundImage IsNot Nothing Then PrgBtnsCol(Indx).backgroundImage.Dispose()
                PrgBtnsCol(Indx).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString()), Bitmap)
            Next

        ElseIf BtnType = 5 Then ' home
            ' Home highlights nothing, so all 21 buttons get their plain images.
            For Indx = 1 To 21
                fileName = PrgBtnsCol(Indx).Name.Substring(6)
                If PrgBtnsCol(Indx).backgroundImage IsNot Nothing Then PrgBtnsCol(Indx).backgroundImage.Dispose()
                PrgBtnsCol(Indx).BackgroundImage = CType(My.Resources.ResourceManager.GetObject("btn" & fileName.ToString()), Bitmap)
            Next

        End If
    End Sub

End Class

Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Reloads the picture of every button from the current flags. It does not track which flag
    ''' changed, so every call loads twelve files. The paths are relative, so they resolve against
    ''' the process's current directory. Image.FromFile throws FileNotFoundException when an image
    ''' is missing.
    ''' </summary>
    Public Sub UpdateButtonState()
        ' A Boolean has only two values, so exactly one branch of each pair runs. The NotUsed and
        ' InUse folders hold files with the same names, so only the folder differs between the two
        ' pictures.
        If Backhoe = False Then
            btn_Backhoe.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Backhoe_Block.png")
        ElseIf Backhoe = True Then
            btn_Backhoe.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Backhoe_Block.png")
        End If

        If Cement = False Then
            btn_Cement.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Cement_Block.png")
        ElseIf Cement = True Then
            btn_Cement.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Cement_Block.png")
        End If

        If Crane = False Then
            btn_Crane.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Crane_Block.png")
        ElseIf Crane = True Then
            btn_Crane.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Crane_Block.png")
        End If

        If DumpTruck = False Then
            btn_DumpTruck.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/DumpTruck_Block.png")
        ElseIf DumpTruck = True Then
            btn_DumpTruck.BackgroundImage = Image.FromFile("Images/Buttons/InUse/DumpTruck_Block.png")
        End If

        If Forklift = False Then
            btn_Forklift.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Forklift_Block.png")
        ElseIf Forklift = True Then
            btn_Forklift.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Forklift_Block.png")
        End If

        If Landscaping = False Then
            btn_Landscaping.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Landscaping_Block.png")
        ElseIf Landscaping = True Then
            btn_Landscaping.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Landscaping_Block.png")
        End If

        If Level = False Then
            btn_Level.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Level_Block.png")
        ElseIf Level = True Then
            btn_Level.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Level_Block.png")
        End If

        If Mixer = False Then
            btn_Mixer.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Mixer_Block.png")
        ElseIf Mixer = True Then
            btn_Mixer.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Mixer_Block.png")
        End If

        If Multi_Meter = False Then
            ' The file name for this button includes "Tester" even though the button and flag do
            ' not, so renaming the button does not rename the file.
            btn_Multi_Meter.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Multi_Meter_Tester_Block.png")
        ElseIf Multi_Meter = True Then
            btn_Multi_Meter.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Multi_Meter_Tester_Block.png")
        End If

        If PaintBrush = False Then
            btn_PaintBrush.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/PaintBrush_Block.png")
        ElseIf PaintBrush = True Then
            btn_PaintBrush.BackgroundImage = Image.FromFile("Images/Buttons/InUse/PaintBrush_Block.png")
        End If

        If Tape_Measure = False Then
            btn_Tape_Measure.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Tape_Measure_Block.png")
        ElseIf Tape_Measure = True Then
            btn_Tape_Measure.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Tape_Measure_Block.png")
        End If

        If Tractor = False Then
            btn_Tractor.BackgroundImage = Image.FromFile("Images/Buttons/NotUsed/Tractor_Block.png")
        ElseIf Tractor = True Then
            btn_Tractor.BackgroundImage = Image.FromFile("Images/Buttons/InUse/Tractor_Block.png")
        End If
    End Sub


    ''' <summary>
    ''' Toggles the Backhoe selection. The other eleven handlers repeat the same steps with their
    ''' own flag: flip the flag, set the label and play a sound, clear every other flag if this one
    ''' is now on, then redraw all buttons.
    ''' </summary>
    Private Sub btn_Backhoe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Backhoe.Click
        ' A second click on an already selected button deselects it. The label is cleared and the
        ' motor-off sound plays instead of the go-to-work sound.
        If Backhoe = False Then
            Backhoe = True
            lbl_Selected_Equipment.Text = "Backhoe"
            ' Background mode returns at once, so the click does not wait for the sound. A later
            ' Play call replaces a sound that is still playing.
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Backhoe = True Then
            Backhoe = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        ' Switching off every other flag keeps the one-selection rule. For example, with Crane
        ' selected, a click here sets Backhoe to True and Crane to False, and UpdateButtonState
        ' then swaps both pictures. When this click deselects, the other flags are already False,
        ' so nothing more needs clearing.
        If Backhoe = True Then
            Cement = False
            Crane = False
            DumpTruck = False
            Forklift = False
            Landscaping = False
            Level = False
            Mixer = False
            Multi_Meter = False
            PaintBrush = False
            Tape_Measure = False
            Tractor = False
        End If
        ' The redraw runs after all flags have been settled, so the pictures never show two
        ' selected buttons.
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps as the Backhoe handler, applied to Cement.
    ''' </summary>
    Private Sub btn_Cement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cement.Click
        If Cement = False Then
            Cement = True
            lbl_Selected_Equipment.Text = "Cement"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Cement = True Then
            Cement = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If Cement = True Then
            Backhoe = False
            Crane = False
            DumpTruck = False
            Forklift = False
            Landscaping = False
            Level = False
            Mixer = False
            Multi_Meter = False
            PaintBrush = False
            Tape_Measure = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps as the Backhoe handler, applied to Crane.
    ''' </summary>
    Private Sub btn_Crane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Crane.Click
        If Crane = False Then
            Crane = True
            lbl_Selected_Equipment.Text = "Crane"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Crane = True Then
            Crane = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If Crane = True Then
            Cement = False
            Backhoe = False
            DumpTruck = False
            Forklift = False
            Landscaping = False
            Level = False
            Mixer = False
            Multi_Meter = False
            PaintBrush = False
            Tape_Measure = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps, applied to DumpTruck. The label text is written
    ''' without a space.
    ''' </summary>
    Private Sub btn_DumpTruck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DumpTruck.Click
        If DumpTruck = False Then
            DumpTruck = True
            lbl_Selected_Equipment.Text = "DumpTruck"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf DumpTruck = True Then
            DumpTruck = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If DumpTruck = True Then
            Cement = False
            Crane = False
            Backhoe = False
            Forklift = False
            Landscaping = False
            Level = False
            Mixer = False
            Multi_Meter = False
            PaintBrush = False
            Tape_Measure = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps, applied to Forklift.
    ''' </summary>
    Private Sub btn_Forklift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Forklift.Click
        If Forklift = False Then
            Forklift = True
            lbl_Selected_Equipment.Text = "Forklift"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Forklift = True Then
            Forklift = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If Forklift = True Then
            Cement = False
            Crane = False
            DumpTruck = False
            Backhoe = False
            Landscaping = False
            Level = False
            Mixer = False
            Multi_Meter = False
            PaintBrush = False
            Tape_Measure = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps, applied to Landscaping.
    ''' </summary>
    Private Sub btn_Landscaping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Landscaping.Click
        If Landscaping = False Then
            Landscaping = True
            lbl_Selected_Equipment.Text = "Landscaping"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Landscaping = True Then
            Landscaping = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If Landscaping = True Then
            Cement = False
            Crane = False
            DumpTruck = False
            Forklift = False
            Backhoe = False
            Level = False
            Mixer = False
            Multi_Meter = False
            PaintBrush = False
            Tape_Measure = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps, applied to Level.
    ''' </summary>
    Private Sub btn_Level_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Level.Click
        If Level = False Then
            Level = True
            lbl_Selected_Equipment.Text = "Level"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Level = True Then
            Level = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If Level = True Then
            Cement = False
            Crane = False
            DumpTruck = False
            Forklift = False
            Landscaping = False
            Backhoe = False
            Mixer = False
            Multi_Meter = False
            PaintBrush = False
            Tape_Measure = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps, applied to Mixer.
    ''' </summary>
    Private Sub btn_Mixer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Mixer.Click
        If Mixer = False Then
            Mixer = True
            lbl_Selected_Equipment.Text = "Mixer"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Mixer = True Then
            Mixer = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If Mixer = True Then
            Cement = False
            Crane = False
            DumpTruck = False
            Forklift = False
            Landscaping = False
            Level = False
            Backhoe = False
            Multi_Meter = False
            PaintBrush = False
            Tape_Measure = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps, applied to Multi_Meter. The label shows "Multi
    ''' Meter" with a space.
    ''' </summary>
    Private Sub btn_Multi_Meter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Multi_Meter.Click
        If Multi_Meter = False Then
            Multi_Meter = True
            lbl_Selected_Equipment.Text = "Multi Meter"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Multi_Meter = True Then
            Multi_Meter = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If Multi_Meter = True Then
            Cement = False
            Crane = False
            DumpTruck = False
            Forklift = False
            Landscaping = False
            Level = False
            Mixer = False
            Backhoe = False
            PaintBrush = False
            Tape_Measure = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps, applied to PaintBrush.
    ''' </summary>
    Private Sub btn_PaintBrush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PaintBrush.Click
        If PaintBrush = False Then
            PaintBrush = True
            lbl_Selected_Equipment.Text = "Paint Brush"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf PaintBrush = True Then
            PaintBrush = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If PaintBrush = True Then
            Cement = False
            Crane = False
            DumpTruck = False
            Forklift = False
            Landscaping = False
            Level = False
            Mixer = False
            Multi_Meter = False
            Backhoe = False
            Tape_Measure = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps, applied to Tape_Measure.
    ''' </summary>
    Private Sub btn_Tape_Measure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Tape_Measure.Click
        If Tape_Measure = False Then
            Tape_Measure = True
            lbl_Selected_Equipment.Text = "Tape Measure"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Tape_Measure = True Then
            Tape_Measure = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If Tape_Measure = True Then
            Cement = False
            Crane = False
            DumpTruck = False
            Forklift = False
            Landscaping = False
            Level = False
            Mixer = False
            Multi_Meter = False
            PaintBrush = False
            Backhoe = False
            Tractor = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Same toggle and exclusive-selection steps, applied to Tractor, the last button.
    ''' </summary>
    Private Sub btn_Tractor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Tractor.Click
        If Tractor = False Then
            Tractor = True
            lbl_Selected_Equipment.Text = "Tractor"
            My.Computer.Audio.Play(My.Resources.Go_To_Work, AudioPlayMode.Background)
        ElseIf Tractor = True Then
            Tractor = False
            lbl_Selected_Equipment.Text = ""
            My.Computer.Audio.Play(My.Resources.Turn_Off_Motor, AudioPlayMode.Background)
        End If

        If Tractor = True Then
            Cement = False
            Crane = False
            DumpTruck = False
            Forklift = False
            Landscaping = False
            Level = False
            Mixer = False
            Multi_Meter = False
            PaintBrush = False
            Tape_Measure = False
            Backhoe = False
        End If
        UpdateButtonState()
    End Sub

    ''' <summary>
    ''' Checks whether the current order's progress has reached its target. Orders 1 to 5 have
    ''' targets of 9, 17, 34, 72 and 29, one more than their plots. When a target is reached, the
    ''' order number goes up by one, progress returns to 1, a new Work_Order_Code_Form is created
    ''' with the shared storage, and this form closes. Global_Storage must be assigned before the
    ''' call.
    ''' </summary>
    Public Sub WorkOrderCompletedCheck()
        ' The tests use equality, so progress that is past the target matches nothing. Order
        ' number 6 also matches no branch, and the call then changes nothing. And
        ' evaluates both operands, but both are plain property reads.
        If Global_Storage.WorkOrderNumber = 1 And Global_Storage.BlockConstructionProgress = 9 Then
            Global_Storage.WorkOrderNumber += 1
            ' Each order starts counting again from 1, not from 0. For example, order 1 finishes
            ' at 9, and order 2 then begins at 1 and must reach 17.
            Global_Storage.BlockConstructionProgress = 1

            ' The new form gets the same storage object, so it sees the order number that was just
            ' incremented.
            frmWork_Order_Code_Form = New Work_Order_Code_Form(Global_Storage)

            ' Closing comes after the storage update, so the state is already advanced when this
            ' form goes away.
            Me.Close()
        ElseIf Global_Storage.WorkOrderNumber = 2 And Global_Storage.BlockConstructionProgress = 17 Then
            Global_Storage.WorkOrderNumber += 1
            Global_Storage.BlockConstructionProgress = 1

            frmWork_Order_Code_Form = New Work_Order_Code_Form(Global_Storage)

            Me.Close()
        ElseIf Global_Storage.WorkOrderNumber = 3 And Global_Storage.BlockConstructionProgress = 34 Then
            Global_Storage.WorkOrderNumber += 1
            Global_Storage.BlockConstructionProgress = 1

            frmWork_Order_Code_Form = New Work_Order_Code_Form(Global_Storage)

            Me.Close()
        ElseIf Global_Storage.WorkOrderNumber = 4 And Global_Storage.BlockConstructionProgress = 72 Then
            Global_Storage.WorkOrderNumber += 1
            Global_Storage.BlockConstructionProgress = 1

            frmWork_Order_Code_Form = New Work_Order_Code_Form(Global_Storage)

            Me.Close()
        ElseIf Global_Storage.WorkOrderNumber = 5 And Global_Storage.BlockConstructionProgress = 29 Then
            Global_Storage.WorkOrderNumber += 1
            Global_Storage.BlockConstructionProgress = 1

            frmWork_Order_Code_Form = New Work_Order_Code_Form(Global_Storage)

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Chooses the starting tick count from the order number: 300 for orders 1 and 2, 240 for
    ''' orders 3 and 4, and 180 for orders 5 and 6. Any other number leaves Countdown as it was. The
    ''' method does not start or stop WorkDayTimer.
    ''' </summary>
    Public Sub CountdownUpdate()
        If Global_Storage.WorkOrderNumber = 1 Then
            Countdown = 300
        ElseIf Global_Storage.WorkOrderNumber = 2 Then
            Countdown = 300
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            Countdown = 240
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            Countdown = 240
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            Countdown = 180
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            Countdown = 180
        End If
    End Sub

    ''' <summary>
    ''' Shows the count, then either ends the day or counts down by one. From 300, the label shows
    ''' 300, 299 and so on down to 0, which is 301 ticks. The day ends on the tick that shows 0.
    ''' </summary>
    Private Sub WorkDayTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkDayTimer.Tick
        lbl_Timer.Text = Countdown.ToString()

        ' Testing for exactly zero relies on Countdown never going below zero. The Else branch
        ' only runs while the value is above zero, so it cannot drive it negative.
        If Countdown = 0 Then
            My.Computer.Audio.Play(My.Resources.game_over, AudioPlayMode.Background)
            ' MsgBox waits until the player closes the box, and the timer would go on ticking
            ' meanwhile, so it is stopped before the box is shown.
            WorkDayTimer.Stop()
            MsgBox("Times up")
        Else
            ' The decrement comes after the label update, so the screen always shows the value
            ' from before this tick.
            Countdown -= 1
        End If


    End Sub
End Class

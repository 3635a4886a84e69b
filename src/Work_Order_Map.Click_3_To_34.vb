Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Five-step build for Block71 in order 4. Each click is accepted only when the stage equals
    ''' the step's position and that step's tool flag is set.
    ''' </summary>
    Private Sub pb_Block_3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_3.Click
        ' Clicks in any other order fall through with no state change and no sound.
        If Global_Storage.WorkOrderNumber = 4 Then
            ' VB's And evaluates both sides, unlike AndAlso, which is harmless here because both
            ' sides are plain field reads. Because the stage is tested with the tool, holding the
            ' right tool for a later step still fails. For example, stage 0 with only Cement set
            ' skips every branch and reaches the retry sound.
            If Block71_ConstructionStage = 0 And Tape_Measure = True Then 'row 2, col 5
                ' Each accepted click adds exactly one, so the steps can only be taken in order: 0
                ' to 1 with Tape_Measure, then Cement, Level and PaintBrush, and finally 4 to 5
                ' with Landscaping.
                Block71_ConstructionStage = Block71_ConstructionStage + 1
                pb_Block_3.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Grass_2_Block.png") 'changes picture box of block

                ' Background mode returns at once, so the handler finishes and the new picture
                ' shows while the sound plays.
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block71_ConstructionStage = 1 And Cement = True Then
                Block71_ConstructionStage = Block71_ConstructionStage + 1
                ' Second step: stage 1 becomes 2 and shows Clay_Block.png, with the cement sound.
                pb_Block_3.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png") 'changes picture box of block

                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)

            ElseIf Block71_ConstructionStage = 2 And Level = True Then
                Block71_ConstructionStage = Block71_ConstructionStage + 1
                ' Third step: stage 2 becomes 3 and shows Desert_Block.png, with the level sound.
                pb_Block_3.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png") 'changes picture box of block

                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block71_ConstructionStage = 3 And PaintBrush = True Then
                Block71_ConstructionStage = Block71_ConstructionStage + 1
                ' Fourth step: stage 3 becomes 4 and shows Grain_Block.png, with the painting
                ' sound.
                pb_Block_3.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Grain_Block.png") 'changes picture box of block

                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block71_ConstructionStage = 4 And Landscaping = True Then
                Block71_ConstructionStage = Block71_ConstructionStage + 1
                ' The finished picture comes from the Building_Blocks folder rather than Blocks,
                ' so it differs from every in-progress picture.
                pb_Block_3.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Building_Blocks/Sea_2_Dock.png") 'changes picture box of block

                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' The progress count is added before the check call, so WorkOrderCompletedCheck
                ' already counts this tile as done.
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                ' Disabling the picture box stops further Click events on it. Stage 5 is then
                ' never clicked again, and the progress counter rises only once for this tile.
                pb_Block_3.Enabled = False
                ' This call comes last, after the count and the disable, so whatever it reads sees
                ' the tile in its finished state.
                WorkOrderCompletedCheck()
            Else
                ' Every other pairing of stage and tool lands here. The stage and picture stay the
                ' same, and only the retry sound plays.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Two-step build for Block1 in order 6: Backhoe first, then Landscaping.
    ''' </summary>
    Private Sub pb_Block_7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_7.Click
        If Global_Storage.WorkOrderNumber = 6 Then
            ' Trace: at stage 0 with Backhoe set, Block1 becomes 1 and shows Clay_2_Block.png.
            ' With Landscaping at 1 it becomes 2 and the tile is finished. Landscaping at stage 0
            ' fails both tests and plays the retry sound.
            If Block1_ConstructionStage = 0 And Backhoe = True Then
                Block1_ConstructionStage = Block1_ConstructionStage + 1
                pb_Block_7.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png") 'changes picture box of block

                ' The backhoe sound plays in the background, so the handler returns at once.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block1_ConstructionStage = 1 And Landscaping = True Then
                Block1_ConstructionStage = Block1_ConstructionStage + 1
                ' Forest_Block.png is the finished picture here. Unlike pb_Block_3, this tile ends
                ' on a picture from the Blocks folder.
                pb_Block_7.BackgroundImage = Global.System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png") 'changes picture box of block

                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' This adds one toward the order's total before the completion check runs, the
                ' same order of steps as pb_Block_3.
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                ' Disabling the tile blocks a second Landscaping click, which would otherwise fall
                ' to the retry branch now that the stage is 2.
                pb_Block_7.Enabled = False
                ' Called only on the finishing click, so the completion check runs once per
                ' finished tile.
                WorkOrderCompletedCheck()
            Else
                ' A wrong tool or an out-of-order click changes nothing but plays the retry sound.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order 6 tile: Backhoe, then Mixer, then Level, turning the picture to Clay_2, Clay and then
    ''' Sidewalk. A click while any other order is active does nothing at all, not even the retry
    ''' sound.
    ''' </summary>
    Private Sub pb_Block_8_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_8.Click

        If Global_Storage.WorkOrderNumber = 6 Then

            ' The branches test different stage values, so at most one can match, whatever mix of
            ' tool flags is True. VB's And evaluates both sides, but neither side has side
            ' effects. For example, counter 1 with only Backhoe True fails every branch and falls
            ' to the retry sound.
            If Block21_ConstructionStage = 0 And Backhoe = True Then

                Block21_ConstructionStage += 1
                ' Image.FromFile resolves this relative path against the process's working
                ' directory and throws if the file is missing. The counter was already incremented
                ' on the line above, so a missing file leaves the stage advanced with the old
                ' picture still showing.
                pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once so the click handler doesn't wait for the sound
                ' to end; starting the next sound stops this one.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block21_ConstructionStage = 1 And Mixer = True Then

                Block21_ConstructionStage += 1
                pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)

            ElseIf Block21_ConstructionStage = 2 And Level = True Then

                Block21_ConstructionStage += 1
                pb_Block_8.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Progress is raised before the tile is disabled and before the check runs, so
                ' WorkOrderCompletedCheck sees this tile counted.
                Global_Storage.BlockConstructionProgress += 1
                ' A disabled PictureBox raises no Click. Without this, a finished tile would fall
                ' into the Else branch on every later click and play the retry sound.
                pb_Block_8.Enabled = False

                WorkOrderCompletedCheck()
            Else
                ' Wrong tool for the current stage: the counter and picture are unchanged, so the
                ' player can simply try another tool on the same tile.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Order 6 tile on Block2_ConstructionStage, which pb_Block_32 also uses in order 4. It takes
    ''' two steps, Backhoe then Landscaping, and ends on a forest picture.
    ''' </summary>
    Private Sub pb_Block_9_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_9.Click

        If Global_Storage.WorkOrderNumber = 6 Then
            If Block2_ConstructionStage = 0 And Backhoe = True Then

                Block2_ConstructionStage += 1
                pb_Block_9.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block2_ConstructionStage = 1 And Landscaping = True Then

                Block2_ConstructionStage += 1
                pb_Block_9.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_9.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If

    End Sub

    ''' <summary>
    ''' The only order 3 tile here: Backhoe, then Landscaping. Its final picture is Grass_Tree,
    ''' taken from the Completed_Blocks folder rather than Blocks.
    ''' </summary>
    Private Sub pb_Block_19_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_19.Click

        If Global_Storage.WorkOrderNumber = 3 Then

            If Block1_ConstructionStage = 0 And Backhoe = True Then

                Block1_ConstructionStage += 1
                pb_Block_19.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block1_ConstructionStage = 1 And Landscaping = True Then

                Block1_ConstructionStage += 1
                pb_Block_19.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_19.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Serves two orders with separate counters. Order 5 runs a six-step chain on
    ''' Block1_ConstructionStage, and order 6 runs a two-step chain on Block3_ConstructionStage.
    ''' </summary>
    Private Sub pb_Block_21_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_21.Click

        If Global_Storage.WorkOrderNumber = 5 Then

            ' Worked example for order 5: Tape_Measure moves the counter from 0 to 1, Cement 1 to
            ' 2, Level 2 to 3, Multi_Meter 3 to 4, PaintBrush 4 to 5, and Landscaping 5 to 6,
            ' which finishes the tile. Using PaintBrush at stage 3 instead reaches the Else, and
            ' the counter stays at 3.
            If Block1_ConstructionStage = 0 And Tape_Measure = True Then

                Block1_ConstructionStage += 1
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)

            ElseIf Block1_ConstructionStage = 1 And Cement = True Then

                Block1_ConstructionStage += 1
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)

            ElseIf Block1_ConstructionStage = 2 And Level = True Then

                Block1_ConstructionStage += 1
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)

            ElseIf Block1_ConstructionStage = 3 And Multi_Meter = True Then

                Block1_ConstructionStage += 1
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)

            ElseIf Block1_ConstructionStage = 4 And PaintBrush = True Then

                Block1_ConstructionStage += 1
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)

            ElseIf Block1_ConstructionStage = 5 And Landscaping = True Then

                ' Only the final step of any chain touches shared progress; earlier steps change
                ' just the counter, the picture and the sound.
                Block1_ConstructionStage += 1

                pb_Block_21.BackgroundImage = Image.FromFile("Images/Building_Blocks/Farm_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                ' Disabling the tile here also blocks the order 6 branch below, which can run only
                ' if the tile is enabled again by the time order 6 is active.
                pb_Block_21.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 6 Then

            ' Order 6 uses Block3_ConstructionStage, which order 4 also drives through
            ' pb_Block_33, so it must read 0 when this chain starts.
            If Block3_ConstructionStage = 0 And Backhoe = True Then

                Block3_ConstructionStage += 1
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block3_ConstructionStage = 1 And Landscaping = True Then

                Block3_ConstructionStage += 1
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_21.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Order 6 tile on Block4_ConstructionStage, which pb_Block_34 shares in order 4. It takes two
    ''' steps, Backhoe then Landscaping, and ends on a forest picture.
    ''' </summary>
    Private Sub pb_Block_22_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_22.Click

        If Global_Storage.WorkOrderNumber = 6 Then

            If Block4_ConstructionStage = 0 And Backhoe = True Then

                Block4_ConstructionStage += 1
                pb_Block_22.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block4_ConstructionStage = 1 And Landscaping = True Then

                Block4_ConstructionStage += 1
                pb_Block_22.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_22.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Order 6 tile on Block22_ConstructionStage, with the same three steps as pb_Block_8: Backhoe,
    ''' Mixer, Level, ending on a sidewalk picture.
    ''' </summary>
    Private Sub pb_Block_23_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_23.Click

        If Global_Storage.WorkOrderNumber = 6 Then
            If Block22_ConstructionStage = 0 And Backhoe = True Then

                Block22_ConstructionStage += 1
                pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block22_ConstructionStage = 1 And Mixer = True Then

                Block22_ConstructionStage += 1
                pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)

            ElseIf Block22_ConstructionStage = 2 And Level = True Then

                Block22_ConstructionStage += 1
                pb_Block_23.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_23.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order 6 tile on Block5_ConstructionStage: Backhoe, then Landscaping to a forest picture,
    ''' after which the tile locks.
    ''' </summary>
    Private Sub pb_Block_24_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_24.Click

        If Global_Storage.WorkOrderNumber = 6 Then
            If Block5_ConstructionStage = 0 And Backhoe = True Then

                Block5_ConstructionStage += 1
                pb_Block_24.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block5_ConstructionStage = 1 And Landscaping = True Then

                Block5_ConstructionStage += 1
                pb_Block_24.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_24.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order 6 tile on Block6_ConstructionStage: Backhoe, then Landscaping to a forest picture,
    ''' after which the tile locks.
    ''' </summary>
    Private Sub pb_Block_25_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_25.Click

        If Global_Storage.WorkOrderNumber = 6 Then

            If Block6_ConstructionStage = 0 And Backhoe = True Then

                Block6_ConstructionStage += 1
                pb_Block_25.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block6_ConstructionStage = 1 And Landscaping = True Then

                Block6_ConstructionStage += 1
                pb_Block_25.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_25.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Order 4 tile with its own counter, Block69_ConstructionStage. Its steps are Tape_Measure,
    ''' Cement, Level, PaintBrush and Landscaping, ending on the Sea_1_Dock picture. Unlike the
    ''' order 5 chain on pb_Block_21, it has no Multi_Meter step, so PaintBrush is accepted at stage
    ''' 3 and completion comes at stage 5.
    ''' </summary>
    Private Sub pb_Block_28_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_28.Click

        If Global_Storage.WorkOrderNumber = 4 Then

            If Block69_ConstructionStage = 0 And Tape_Measure = True Then

                Block69_ConstructionStage += 1
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)

            ElseIf Block69_ConstructionStage = 1 And Cement = True Then

                Block69_ConstructionStage += 1
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)

            ElseIf Block69_ConstructionStage = 2 And Level = True Then

                Block69_ConstructionStage += 1
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)

            ElseIf Block69_ConstructionStage = 3 And PaintBrush = True Then

                Block69_ConstructionStage += 1
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)

            ElseIf Block69_ConstructionStage = 4 And Landscaping = True Then

                Block69_ConstructionStage += 1

                pb_Block_28.BackgroundImage = Image.FromFile("Images/Building_Blocks/Sea_1_Dock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_28.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Order 4 tiles 31 through 34 share one three-step chain: Backhoe, DumpTruck, Level, ending on
    ''' a desert picture. Each tile runs on its own counter, Block1 through Block4 in tile order.
    ''' </summary>
    Private Sub pb_Block_31_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_31.Click

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block1_ConstructionStage = 0 And Backhoe = True Then

                Block1_ConstructionStage += 1
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block1_ConstructionStage = 1 And DumpTruck = True Then

                Block1_ConstructionStage += 1
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)

            ElseIf Block1_ConstructionStage = 2 And Level = True Then

                Block1_ConstructionStage += 1
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Finishing a tile adds one to the progress count; across order 4, the four desert
                ' tiles and pb_Block_28 add five in total.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_31.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain on Block2_ConstructionStage. pb_Block_9 reuses this counter in order 6, and its
    ''' Backhoe step fires only when the counter reads 0.
    ''' </summary>
    Private Sub pb_Block_32_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_32.Click

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block2_ConstructionStage = 0 And Backhoe = True Then

                Block2_ConstructionStage += 1
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block2_ConstructionStage = 1 And DumpTruck = True Then

                Block2_ConstructionStage += 1
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)

            ElseIf Block2_ConstructionStage = 2 And Level = True Then

                Block2_ConstructionStage += 1
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_32.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain on Block3_ConstructionStage. The order 6 branch of pb_Block_21 later starts from
    ''' whatever value this counter holds.
    ''' </summary>
    Private Sub pb_Block_33_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_33.Click

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block3_ConstructionStage = 0 And Backhoe = True Then

                Block3_ConstructionStage += 1
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block3_ConstructionStage = 1 And DumpTruck = True Then

                Block3_ConstructionStage += 1
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)

            ElseIf Block3_ConstructionStage = 2 And Level = True Then

                Block3_ConstructionStage += 1
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_33.Enabled = False

                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain on Block4_ConstructionStage, which pb_Block_22 reads again once order 6 is
    ''' active.
    ''' </summary>
    Private Sub pb_Block_34_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_34.Click

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block4_ConstructionStage = 0 And Backhoe = True Then

                Block4_ConstructionStage += 1
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block4_ConstructionStage = 1 And DumpTruck = True Then

                Block4_ConstructionStage += 1
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)

            ElseIf Block4_ConstructionStage = 2 And Level = True Then

                Block4_ConstructionStage += 1
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_34.Enabled = False

                ' The check runs after every finished tile, not once per order, so it is called
                ' once for each tile completed in order 4.
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
End Class

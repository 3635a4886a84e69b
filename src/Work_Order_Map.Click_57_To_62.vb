Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Runs the tile for orders 2, 4 and 5 only. Under orders 1 and 3 a click does nothing, not
    ''' even the try-again sound. Each branch is a small state machine keyed on one stage counter.
    ''' </summary>
    Private Sub pb_Block_57_Click(sender As Object, e As EventArgs) Handles pb_Block_57.Click
        ' Order 2 needs four tools in a fixed order. For example, Backhoe moves the counter 0→1,
        ' then Cement 1→2, then Level 2→3, then Tractor 3→4, which finishes the tile.
        If Global_Storage.WorkOrderNumber = 2 Then 'work order 2
            ' And evaluates both sides, but neither side has side effects, so only the result
            ' matters. A counter at 0 with the Cement tool matches no branch and falls to the
            ' try-again Else.
            If Block4_ConstructionStage = 0 And Backhoe = True Then
                Block4_ConstructionStage += 1
                ' The counter is raised before the image loads. If the file is missing,
                ' Image.FromFile throws and the counter stays advanced while the picture stays
                ' unchanged. The relative path resolves against the process's current working
                ' directory.
                pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode starts the sound and returns at once, so the click handler does
                ' not wait for the sound to end.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block4_ConstructionStage = 1 And Cement = True Then
                Block4_ConstructionStage += 1
                pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block4_ConstructionStage = 2 And Level = True Then
                Block4_ConstructionStage += 1
                pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block4_ConstructionStage = 3 And Tractor = True Then
                Block4_ConstructionStage += 1
                pb_Block_57.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_7_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                ' Progress rises only in a tile's final branch, so each tile adds exactly one
                ' however many steps it took.
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                ' A disabled PictureBox raises no Click events. That stops a finished tile from
                ' being clicked again, so its counter cannot pass the last stage and progress
                ' cannot be counted twice.
                pb_Block_57.Enabled = False
                ' Called only after the progress increment, so the check always sees the count
                ' that includes this tile.
                WorkOrderCompletedCheck()
            Else
                ' Reached whenever the selected tool does not fit the current stage, including
                ' when no tool flag is set. The counter and image stay as they were, so the player
                ' can retry with another tool.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then 'work order 4
            ' Uses Block27 rather than Block4, so progress from order 2 on this tile does not
            ' carry into order 4.
            If Block27_ConstructionStage = 0 And Backhoe = True Then
                Block27_ConstructionStage += 1
                pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block27_ConstructionStage = 1 And DumpTruck = True Then
                Block27_ConstructionStage += 1
                pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block27_ConstructionStage = 2 And Level = True Then
                Block27_ConstructionStage += 1
                pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Under order 4 the Level step is final, whereas under order 2 a Tractor step
                ' still follows it.
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_57.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then 'work order 5
            If Block25_ConstructionStage = 0 And Tractor = True Then
                Block25_ConstructionStage += 1
                pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block25_ConstructionStage = 1 And Landscaping = True Then
                Block25_ConstructionStage += 1
                pb_Block_57.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_2_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_57.Enabled = False
                ' Order 5 finishes on Landscaping, so the tile is disabled at counter value 2.
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles orders 1, 2 and 4. It is the only tile shown here with an order 1 branch.
    ''' </summary>
    Private Sub pb_Block_58_Click(sender As Object, e As EventArgs) Handles pb_Block_58.Click
        ' Order 1 is a two-step tile: Backhoe gives the clay image, then Landscaping gives the
        ' grass-and-tree image and finishes.
        If Global_Storage.WorkOrderNumber = 1 Then 'work order 1
            ' This is the same Block4_ConstructionStage that pb_Block_57 uses under order 2. If
            ' both orders run on one form instance, whatever value order 1 left here is where
            ' order 2 starts on pb_Block_57. For example, a value of 2 would make Backhoe and
            ' Cement fail there and expect Level.
            If Block4_ConstructionStage = 0 And Backhoe = True Then
                Block4_ConstructionStage += 1
                pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block4_ConstructionStage = 1 And Landscaping = True Then
                Block4_ConstructionStage += 1
                pb_Block_58.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Completion under order 1 needs only two accepted clicks, so progress rises on
                ' the second accepted tool.
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_58.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 2 Then 'work order 2
            ' Block5 is only touched here, so this tile's order 2 state is independent of every
            ' other tile.
            If Block5_ConstructionStage = 0 And Backhoe = True Then
                Block5_ConstructionStage += 1
                pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 1 And Cement = True Then
                Block5_ConstructionStage += 1
                pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 2 And Level = True Then
                Block5_ConstructionStage += 1
                pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 3 And Tractor = True Then
                Block5_ConstructionStage += 1
                ' The final image is a different parking-lot piece per tile, which is the only
                ' visible difference among the order 2 tiles.
                pb_Block_58.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_58.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then 'work order 4
            If Block28_ConstructionStage = 0 And Backhoe = True Then
                Block28_ConstructionStage += 1
                pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block28_ConstructionStage = 1 And DumpTruck = True Then
                Block28_ConstructionStage += 1
                pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block28_ConstructionStage = 2 And Level = True Then
                Block28_ConstructionStage += 1
                pb_Block_58.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_58.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles only orders 2 and 4. Other order numbers fall through with no sound.
    ''' </summary>
    Private Sub pb_Block_59_Click(sender As Object, e As EventArgs) Handles pb_Block_59.Click
        ' Drives Block6 through the order 2 sequence, ending on Parking_9_Block.
        If Global_Storage.WorkOrderNumber = 2 Then 'work order 2
            If Block6_ConstructionStage = 0 And Backhoe = True Then
                Block6_ConstructionStage += 1
                pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 1 And Cement = True Then
                Block6_ConstructionStage += 1
                pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 2 And Level = True Then
                Block6_ConstructionStage += 1
                pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 3 And Tractor = True Then
                Block6_ConstructionStage += 1
                pb_Block_59.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_9_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                ' Finishing this tile adds one to the shared progress, no matter which tiles
                ' finished before it.
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_59.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then 'work order 4
            If Block29_ConstructionStage = 0 And Backhoe = True Then
                Block29_ConstructionStage += 1
                pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block29_ConstructionStage = 1 And DumpTruck = True Then
                Block29_ConstructionStage += 1
                pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block29_ConstructionStage = 2 And Level = True Then
                Block29_ConstructionStage += 1
                pb_Block_59.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_59.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Active only under order 4. A click under any other order is ignored silently because there
    ''' is no Else for the outer If.
    ''' </summary>
    Private Sub pb_Block_60_Click(sender As Object, e As EventArgs) Handles pb_Block_60.Click
        ' Drives Block30 through the three order 4 steps.
        If Global_Storage.WorkOrderNumber = 4 Then 'work order 4
            If Block30_ConstructionStage = 0 And Backhoe = True Then
                Block30_ConstructionStage += 1
                pb_Block_60.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block30_ConstructionStage = 1 And DumpTruck = True Then
                Block30_ConstructionStage += 1
                pb_Block_60.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block30_ConstructionStage = 2 And Level = True Then
                Block30_ConstructionStage += 1
                pb_Block_60.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_60.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' Plays only while order 4 is active and the tool does not match the stage.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Active only under order 4, with the same behavior as pb_Block_60 but on Block31.
    ''' </summary>
    Private Sub pb_Block_61_Click(sender As Object, e As EventArgs) Handles pb_Block_61.Click
        ' For example, a DumpTruck click at counter 0 gives try-again. Backhoe then moves the
        ' counter to 1, after which DumpTruck is accepted.
        If Global_Storage.WorkOrderNumber = 4 Then 'work order 4
            If Block31_ConstructionStage = 0 And Backhoe = True Then
                Block31_ConstructionStage += 1
                pb_Block_61.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block31_ConstructionStage = 1 And DumpTruck = True Then
                Block31_ConstructionStage += 1
                pb_Block_61.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block31_ConstructionStage = 2 And Level = True Then
                Block31_ConstructionStage += 1
                pb_Block_61.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_61.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Covers orders 3, 4 and 5, more than any other tile here. Each order has its own counter.
    ''' </summary>
    Private Sub pb_Block_62_Click(sender As Object, e As EventArgs) Handles pb_Block_62.Click
        ' Order 3 uses Block3 with the same two-step Backhoe then Landscaping sequence that
        ' pb_Block_58 runs under order 1.
        If Global_Storage.WorkOrderNumber = 3 Then 'work order 3
            ' Block3 is used only by this tile, so order 3 progress here starts at 0 on a new
            ' form.
            If Block3_ConstructionStage = 0 And Backhoe = True Then
                Block3_ConstructionStage += 1
                pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 1 And Landscaping = True Then
                Block3_ConstructionStage += 1
                pb_Block_62.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_62.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then 'work order 4
            ' Order 4 is the only order that uses all six tiles, so it can add up to six to the
            ' progress.
            If Block32_ConstructionStage = 0 And Backhoe = True Then
                Block32_ConstructionStage += 1
                pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 1 And DumpTruck = True Then
                Block32_ConstructionStage += 1
                pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 2 And Level = True Then
                Block32_ConstructionStage += 1
                pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_62.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then 'work order 5
            ' At most two of these tiles take part in order 5, so order 5 adds at most two to the
            ' progress.
            If Block26_ConstructionStage = 0 And Tractor = True Then
                Block26_ConstructionStage += 1
                pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block26_ConstructionStage = 1 And Landscaping = True Then
                Block26_ConstructionStage += 1
                pb_Block_62.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_2_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment work order progress
                pb_Block_62.Enabled = False
                ' Like every completion branch, this disables the tile and adds one to the
                ' progress before the completion check runs.
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

End Class

Partial Public Class Work_Order_Map

    ''' <summary>
    ''' The outer If picks the block by work order: 3 uses Block17, 5 uses Block12 and 6 uses
    ''' Block35. Any other work order falls through with no change and no sound. Inside, the ElseIf
    ''' chain tests the block's stage against the one tool that advances it, so a click moves at
    ''' most one step.
    ''' </summary>
    Private Sub pb_Block_82_Click(sender As Object, e As EventArgs) Handles pb_Block_82.Click
        ' WorkOrderNumber is read again on every click, so changing it elsewhere at once changes
        ' which block this tile edits. The old block's stage is kept and resumes if that work
        ' order comes back.
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Example: stage 0 with Backhoe held makes the stage 1, shows Clay_2 and plays the
            ' backhoe sound. A second Backhoe click then fails the stage test here, matches no
            ' later branch and reaches Else. And evaluates both operands, which does no harm here
            ' because both are plain fields.
            If Block17_ConstructionStage = 0 And Backhoe Then
                Block17_ConstructionStage += 1
                ' Image.FromFile resolves this relative path against the process's current
                ' directory, so the Images folder must be there at run time. A missing file throws
                ' FileNotFoundException, and by that point the stage above has already been
                ' incremented.
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block17_ConstructionStage = 1 And Mixer Then
                Block17_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block17_ConstructionStage = 2 And Level Then
                Block17_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Only the final branch of a chain raises the shared progress count, so each block
                ' adds exactly 1 when its chain is complete. Progress must rise and the tile must
                ' be disabled before WorkOrderCompletedCheck runs, so the check sees the new
                ' total.
                Global_Storage.BlockConstructionProgress += 1
                ' Once disabled, the tile no longer raises Click, so a finished block is not
                ' pushed past its last stage from the map. Nothing in this code enables the tile
                ' again.
                pb_Block_82.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' Any mismatch between stage and held tool lands here, including a click with no
                ' tool held. State is left untouched, and only the retry sound plays.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Work order 5 uses a two-step chain: Tractor, then Landscaping. Example: stage 0 with
            ' Tractor goes to 1; Landscaping then makes it 2, adds 1 to progress and disables the
            ' tile.
            If Block12_ConstructionStage = 0 And Tractor Then
                Block12_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block12_ConstructionStage = 1 And Landscaping Then
                Block12_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_82.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Work order 6 runs the longest chain, nine steps in this order: Backhoe, Mixer,
            ' Level, Forklift, Tape_Measure, Multi_Meter, Crane, PaintBrush, Landscaping. Stage n
            ' needs the tool at position n in that list, counting from 0, so stage 4 needs
            ' Tape_Measure. Block36 on tile 84 follows the same order.
            If Block35_ConstructionStage = 0 And Backhoe Then
                Block35_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 1 And Mixer Then
                Block35_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 2 And Level Then
                Block35_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 3 And Forklift Then
                Block35_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Forklift, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 4 And Tape_Measure Then
                Block35_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 5 And Multi_Meter Then
                Block35_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 6 And Crane Then
                Block35_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Crane, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 7 And PaintBrush Then
                Block35_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 8 And Landscaping Then
                Block35_ConstructionStage += 1
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Building_Blocks/Townhall_Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_82.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 83 serves four work orders, each with its own counter: 3 uses Block33, 4 uses Block70,
    ''' 5 uses Block22 and 6 uses Block28. Each branch works the same way as on tile 82. One tool
    ''' matches each stage, and the final step counts progress, disables the tile and calls the
    ''' completion check.
    ''' </summary>
    Private Sub pb_Block_83_Click(sender As Object, e As EventArgs) Handles pb_Block_83.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Six steps: Tape_Measure, Backhoe, Cement, Level, Landscaping, PaintBrush. In the
            ' same work order, tiles 82 and 84 start with Backhoe, but this block starts with
            ' Tape_Measure, so a Backhoe click here at stage 0 plays the retry sound.
            If Block33_ConstructionStage = 0 And Tape_Measure Then
                Block33_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 1 And Backhoe Then
                Block33_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 2 And Cement Then
                Block33_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 3 And Level Then
                Block33_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 4 And Landscaping Then
                Block33_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 5 And PaintBrush Then
                Block33_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Building_Blocks/Fountain_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
                ' Tiles 82, 83 and 84 each finish one block in work order 3, so together they add
                ' 3 to progress.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_83.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Five steps: Tape_Measure, Cement, Level, PaintBrush, Landscaping. Of the three
            ' tiles, only this one has a work order 4 branch, so clicks on tiles 82 and 84 during
            ' work order 4 do nothing and play no sound.
            If Block70_ConstructionStage = 0 And Tape_Measure Then
                Block70_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block70_ConstructionStage = 1 And Cement Then
                Block70_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block70_ConstructionStage = 2 And Level Then
                Block70_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block70_ConstructionStage = 3 And PaintBrush Then
                Block70_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block70_ConstructionStage = 4 And Landscaping Then
                Block70_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Building_Blocks/Sign_2_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_83.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' This is the same Tractor-then-Landscaping pair that tiles 82 and 84 use in work
            ' order 5. Only the finished image differs.
            If Block22_ConstructionStage = 0 And Tractor Then
                Block22_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block22_ConstructionStage = 1 And Landscaping Then
                Block22_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_T_2_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_83.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block28 stops after three steps (Backhoe, Mixer, Level). In the same work order,
            ' tiles 82 and 84 run the nine-step chain, so this tile finishes its block much
            ' sooner.
            If Block28_ConstructionStage = 0 And Backhoe Then
                Block28_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block28_ConstructionStage = 1 And Mixer Then
                Block28_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block28_ConstructionStage = 2 And Level Then
                Block28_ConstructionStage += 1
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_83.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Of the three tiles, only this one handles work order 1. It also serves work order 3 with
    ''' Block18, 5 with Block13 and 6 with Block36.
    ''' </summary>
    Private Sub pb_Block_84_Click(sender As Object, e As EventArgs) Handles pb_Block_84.Click
        If Global_Storage.WorkOrderNumber = 1 Then
            ' Example: in work order 1 with Backhoe held, stage 0 goes to 1 and Clay_2 is shown.
            ' Picking up Landscaping and clicking again makes it 2, adds 1 to progress and
            ' disables the tile. Clicking with Landscaping first plays the retry sound and leaves
            ' the stage at 0.
            If Block7_ConstructionStage = 0 And Backhoe Then
                Block7_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 1 And Landscaping Then
                Block7_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                ' A tile disabled here stays disabled, so it does not respond in the work orders
                ' it also serves (3, 5 and 6) unless other code enables it.
                pb_Block_84.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Same three-step chain as Block17 on tile 82: Backhoe, Mixer, Level.
            If Block18_ConstructionStage = 0 And Backhoe Then
                Block18_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block18_ConstructionStage = 1 And Mixer Then
                Block18_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block18_ConstructionStage = 2 And Level Then
                Block18_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_84.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block13 takes the same two steps, Tractor then Landscaping, as Block12 and Block22
            ' on the other tiles in work order 5.
            If Block13_ConstructionStage = 0 And Tractor Then
                Block13_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block13_ConstructionStage = 1 And Landscaping Then
                Block13_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_84.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Same nine-step order as Block35 on tile 82. Only the final image differs.
            If Block36_ConstructionStage = 0 And Backhoe Then
                Block36_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 1 And Mixer Then
                Block36_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 2 And Level Then
                Block36_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 3 And Forklift Then
                Block36_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Forklift, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 4 And Tape_Measure Then
                Block36_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 5 And Multi_Meter Then
                Block36_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 6 And Crane Then
                Block36_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Crane, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 7 And PaintBrush Then
                Block36_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 8 And Landscaping Then
                Block36_ConstructionStage += 1
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Building_Blocks/Tavern_Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Block36, Block35 and Block28 together add 3 to progress in work order 6, each
                ' counting once when its last step lands.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_84.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

End Class

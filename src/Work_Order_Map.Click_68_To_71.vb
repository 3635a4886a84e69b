Partial Public Class Work_Order_Map

#Region "Block 68"
    ''' <summary>
    ''' Branches first on WorkOrderNumber, then on the block's stage. Because each ElseIf tests the
    ''' stage before the tool, one click can advance at most one stage even when several tool flags
    ''' are set. A work order other than 3, 4 or 6 matches no branch, so the click changes nothing
    ''' and plays no sound.
    ''' </summary>
    Private Sub pb_Block_68_Click(sender As Object, e As EventArgs) Handles pb_Block_68.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Example: at stage 0 with only Mixer chosen, this test and the stage-1 test both
            ' fail. The click reaches Else, plays the try-again sound, and leaves the stage at 0.
            If Block9_ConstructionStage = 0 And Backhoe = True Then 'Clay 2
                Block9_ConstructionStage += 1
                ' The relative path is resolved against the process's current directory, so the
                ' Images folder must sit there when the game runs.
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once, so the handler finishes and the new picture
                ' shows while the sound is still playing.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block9_ConstructionStage = 1 And Mixer = True Then 'Clay
                Block9_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block9_ConstructionStage = 2 And Level = True Then 'Sidewalk
                Block9_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Progress rises only on the last stage of a sequence. It is raised before
                ' WorkOrderCompletedCheck runs, so the check already sees this block counted.
                Global_Storage.BlockConstructionProgress += 1
                ' A disabled box raises no more Click events, so a finished block stays at its
                ' final stage (3 here) and cannot add to progress twice.
                pb_Block_68.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' Reached on a wrong tool or on an order with no step matching the current stage;
                ' the stage counter is left as it was.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Order 4 differs from order 3 by needing DumpTruck instead of Mixer at stage 1 and by
            ' ending on Desert. Three correct clicks in a row finish the block.
            If Block38_ConstructionStage = 0 And Backhoe = True Then 'Clay 2
                Block38_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block38_ConstructionStage = 1 And DumpTruck = True Then 'Clay
                Block38_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block38_ConstructionStage = 2 And Level = True Then 'Desert
                Block38_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_68.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Order 6 is the longest path for this box: Backhoe, Mixer, Level, Forklift,
            ' Tape_Measure, Multi_Meter, Crane, PaintBrush, then Landscaping, in that fixed order.
            ' Only the ninth click adds to progress, leaving Block34 at 9.
            If Block34_ConstructionStage = 0 And Backhoe = True Then 'Clay 2
                Block34_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 1 And Mixer = True Then 'Clay
                Block34_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 2 And Level = True Then 'Desert
                Block34_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                ' Unlike the three-stage sequences, reaching Desert here does not finish the
                ' block. The box stays enabled and the counter moves on to 3.
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 3 And Forklift = True Then 'Grass
                Block34_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Forklift, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 4 And Tape_Measure = True Then 'Parking #1
                Block34_ConstructionStage += 1
                ' This picture is loaded from the Parking_Lot folder rather than Blocks, so that
                ' folder must also be present for order 6 to play through.
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 5 And Multi_Meter = True Then 'Grain
                Block34_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 6 And Crane = True Then 'Grasslands
                Block34_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Crane, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 7 And PaintBrush = True Then 'Sidewalk 2
                Block34_ConstructionStage += 1
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 8 And Landscaping = True Then 'Fountain_Sidewalk
                Block34_ConstructionStage += 1
                ' The final picture comes from Building_Blocks, a third image folder this sequence
                ' depends on.
                pb_Block_68.BackgroundImage = Image.FromFile("Images/Building_Blocks/Fountain_Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' After eight earlier correct clicks, this one raises BlockConstructionProgress by
                ' one and closes the box.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_68.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
#End Region

#Region "Block 69"
    ''' <summary>
    ''' Follows the same pattern as box 68 on orders 3 and 4. On order 6, though, it runs the short
    ''' three-stage Sidewalk sequence with Block27 instead of nine stages.
    ''' </summary>
    Private Sub pb_Block_69_Click(sender As Object, e As EventArgs) Handles pb_Block_69.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block10_ConstructionStage = 0 And Backhoe = True Then 'Clay 2
                Block10_ConstructionStage += 1
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block10_ConstructionStage = 1 And Mixer = True Then 'Clay
                Block10_ConstructionStage += 1
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block10_ConstructionStage = 2 And Level = True Then 'Sidewalk
                Block10_ConstructionStage += 1
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_69.Enabled = False
                ' Called only after progress has been raised, matching the order used by every
                ' other finishing branch.
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block39_ConstructionStage = 0 And Backhoe = True Then 'Clay 2
                Block39_ConstructionStage += 1
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block39_ConstructionStage = 1 And DumpTruck = True Then 'Clay
                Block39_ConstructionStage += 1
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block39_ConstructionStage = 2 And Level = True Then 'Desert
                Block39_ConstructionStage += 1
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_69.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block27 is used by this box only on order 6, so its count is independent of the
            ' Block10 and Block39 counters this box uses on other orders.
            If Block27_ConstructionStage = 0 And Backhoe = True Then 'Clay 2
                Block27_ConstructionStage += 1
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block27_ConstructionStage = 1 And Mixer = True Then 'Clay
                Block27_ConstructionStage += 1
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block27_ConstructionStage = 2 And Level = True Then 'Sidewalk
                Block27_ConstructionStage += 1
                pb_Block_69.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_69.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
#End Region

#Region "Block 70"
    ''' <summary>
    ''' Box 70 responds only to orders 4 and 6. On order 3 or any other order its clicks do nothing
    ''' and make no sound.
    ''' </summary>
    Private Sub pb_Block_70_Click(sender As Object, e As EventArgs) Handles pb_Block_70.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block40_ConstructionStage = 0 And Backhoe = True Then 'Clay 2
                Block40_ConstructionStage += 1
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block40_ConstructionStage = 1 And DumpTruck = True Then 'Clay
                Block40_ConstructionStage += 1
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block40_ConstructionStage = 2 And Level = True Then 'Desert
                Block40_ConstructionStage += 1
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_70.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Order 6 starts this block with Backhoe, like every other sequence here, but then
            ' jumps straight to its finishing tool.
            If Block12_ConstructionStage = 0 And Backhoe = True Then 'Clay 2
                Block12_ConstructionStage += 1
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block12_ConstructionStage = 1 And Landscaping = True Then 'Forest
                Block12_ConstructionStage += 1
                pb_Block_70.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_70.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' Any tool other than the one for the current stage, including Mixer or Level,
                ' lands here at either stage.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
#End Region

#Region "Block 71"
    ''' <summary>
    ''' Box 71 takes part only in order 4; any other work order ignores its clicks entirely.
    ''' </summary>
    Private Sub pb_Block_71_Click(sender As Object, e As EventArgs) Handles pb_Block_71.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            ' Uses its own counter, Block41, so progress on boxes 68 to 70 has no effect on which
            ' tool this box expects.
            If Block41_ConstructionStage = 0 And Backhoe = True Then 'Clay 2
                Block41_ConstructionStage += 1
                pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block41_ConstructionStage = 1 And DumpTruck = True Then 'Clay
                Block41_ConstructionStage += 1
                pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block41_ConstructionStage = 2 And Level = True Then 'Desert
                Block41_ConstructionStage += 1
                pb_Block_71.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Each of the four boxes on order 4 adds one to progress when it reaches Desert,
                ' so finishing all of them raises the count by four.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_71.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' The try-again branch leaves Block41 unchanged, so the player can keep retrying
                ' the same stage with another tool.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
#End Region

End Class

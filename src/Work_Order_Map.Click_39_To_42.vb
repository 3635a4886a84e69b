Partial Public Class Work_Order_Map

    '   Block 39   
    Private Sub pb_Block_39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_39.Click
        ' Orders other than 4 and 6 match neither branch, so a click on this lot in any other
        ' order does nothing and plays no sound.
        If Global_Storage.WorkOrderNumber = 4 Then
            ' Each branch tests one exact stage, so at most one runs per click and the tools must
            ' come in sequence. With Block9 at 1, Level fails here and also in the stage 2 branch,
            ' giving Try_again, while DumpTruck moves it to 2. VB's And evaluates both operands,
            ' which has no side effect on plain Boolean fields.
            If Block9_ConstructionStage = 0 And Backhoe = True Then
                Block9_ConstructionStage = Block9_ConstructionStage + 1
                ' Image.FromFile resolves the relative path against the process's current
                ' directory and throws if the file is missing, so the Images folder must be there
                ' at run time.
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once, so the handler finishes and the form stays
                ' responsive while the sound plays.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block9_ConstructionStage = 1 And DumpTruck = True Then
                Block9_ConstructionStage = Block9_ConstructionStage + 1
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block9_ConstructionStage = 2 And Level = True Then
                Block9_ConstructionStage = Block9_ConstructionStage + 1
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Progress is raised before the check below so that the check already sees this
                ' lot counted.
                Global_Storage.BlockConstructionProgress += 1
                ' A disabled PictureBox raises no Click, so a finished lot cannot be counted
                ' twice; its counter stays at the final value 3.
                pb_Block_39.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' Reached for a wrong tool or when no matching flag is set; the stage and picture
                ' stay unchanged.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' In order 6 the same picture box runs a nine-step sequence counted in
            ' Block33_ConstructionStage, which finishes only when it reaches 9.
            If Block33_ConstructionStage = 0 And Backhoe = True Then
                Block33_ConstructionStage = Block33_ConstructionStage + 1
                ' The first steps reuse the images from order 4, so the picture alone does not
                ' show which order's counter is active.
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 1 And Mixer = True Then
                Block33_ConstructionStage = Block33_ConstructionStage + 1
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 2 And Level = True Then
                Block33_ConstructionStage = Block33_ConstructionStage + 1
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 3 And Forklift = True Then
                Block33_ConstructionStage = Block33_ConstructionStage + 1
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Forklift, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 4 And Tape_Measure = True Then
                Block33_ConstructionStage = Block33_ConstructionStage + 1
                ' This middle step loads from Images/Parking_Lot rather than Images/Blocks, so
                ' both folders must be present.
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 5 And Multi_Meter = True Then
                Block33_ConstructionStage = Block33_ConstructionStage + 1
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 6 And Crane = True Then
                Block33_ConstructionStage = Block33_ConstructionStage + 1
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Crane, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 7 And PaintBrush = True Then
                Block33_ConstructionStage = Block33_ConstructionStage + 1
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 8 And Landscaping = True Then
                Block33_ConstructionStage = Block33_ConstructionStage + 1
                ' Only this last step loads a Building_Blocks image, which marks the finished lot
                ' for order 6.
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Building_Blocks/Stables_Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Same completion order as in order 4: count, disable, then check.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_39.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    '   Block 40   
    Private Sub pb_Block_40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_40.Click
        ' In order 4 this lot uses the same three-step Backhoe, DumpTruck, Level sequence as the
        ' other three lots, each with its own counter, so every lot must be finished separately.
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block10_ConstructionStage = 0 And Backhoe = True Then
                Block10_ConstructionStage = Block10_ConstructionStage + 1
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block10_ConstructionStage = 1 And DumpTruck = True Then
                Block10_ConstructionStage = Block10_ConstructionStage + 1
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block10_ConstructionStage = 2 And Level = True Then
                Block10_ConstructionStage = Block10_ConstructionStage + 1
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_40.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' In order 6 this lot needs only two steps, Backhoe then Landscaping, and Block8 ends
            ' at 2.
            If Block8_ConstructionStage = 0 And Backhoe = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block8_ConstructionStage = 1 And Landscaping = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_40.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    '   Block 41   
    Private Sub pb_Block_41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_41.Click
        ' Order 3 uses Block2_ConstructionStage here. pb_Block_42 advances the same field under
        ' order 5, so whatever value this lot leaves behind is the value that handler reads.
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block2_ConstructionStage = 0 And Backhoe = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 1 And Landscaping = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                ' The finished picture for order 3 comes from Images/Completed_Blocks, a folder no
                ' other step on this form uses.
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_41.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Same three-step order 4 sequence as the other lots, tracked in Block11 and finishing
            ' at 3.
            If Block11_ConstructionStage = 0 And Backhoe = True Then
                Block11_ConstructionStage = Block11_ConstructionStage + 1
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block11_ConstructionStage = 1 And DumpTruck = True Then
                Block11_ConstructionStage = Block11_ConstructionStage + 1
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block11_ConstructionStage = 2 And Level = True Then
                Block11_ConstructionStage = Block11_ConstructionStage + 1
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_41.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    '   Block 42   
    Private Sub pb_Block_42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_42.Click
        ' This is the only lot here with sequences for orders 2 and 5. In any order other than 2,
        ' 4 or 5, a click is ignored.
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Order 2 puts Cement where order 4 puts DumpTruck and adds a Tractor step: Backhoe,
            ' Cement, Level, Tractor, so Block1 finishes at 4.
            If Block1_ConstructionStage = 0 And Backhoe = True Then
                Block1_ConstructionStage = Block1_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block1_ConstructionStage = 1 And Cement = True Then
                Block1_ConstructionStage = Block1_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block1_ConstructionStage = 2 And Level = True Then
                Block1_ConstructionStage = Block1_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block1_ConstructionStage = 3 And Tractor = True Then
                Block1_ConstructionStage = Block1_ConstructionStage + 1
                ' The last step of order 2 shows a Parking_Lot image and plays the tractor sound
                ' before the lot is counted.
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_5_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_42.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Order 4 sequence again, tracked in Block12 and finishing at 3.
            If Block12_ConstructionStage = 0 And Backhoe = True Then
                Block12_ConstructionStage = Block12_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block12_ConstructionStage = 1 And DumpTruck = True Then
                Block12_ConstructionStage = Block12_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block12_ConstructionStage = 2 And Level = True Then
                Block12_ConstructionStage = Block12_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_42.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Unlike every other sequence here, order 5 starts with Tape_Measure instead of
            ' Backhoe. This branch matches only while Block2_ConstructionStage is 0, and six steps
            ' take it to 6.
            If Block2_ConstructionStage = 0 And Tape_Measure = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 1 And Cement = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 2 And Level = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 3 And Multi_Meter = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 4 And PaintBrush = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 5 And Landscaping = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                ' The finished picture for order 5 is a Building_Blocks image, shown only after
                ' all six tools have been used in order.
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Building_Blocks/Farm_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Completion follows the same order as the other lots: count the lot, disable this
                ' picture box, then call WorkOrderCompletedCheck.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_42.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

End Class

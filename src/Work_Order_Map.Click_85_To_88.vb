Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Tile 85 stands for block 19 in order 3, block 63 in order 4, and block 14 in orders 5 and 6.
    ''' For any other order number no branch matches, so a click does nothing and plays no sound.
    ''' </summary>
    Private Sub pb_Block_85_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_85.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Stage tests come before tool tests, and the stage values are distinct, so each click
            ' advances at most one stage. Example in order 3: Backhoe moves 0 to 1, Mixer moves 1
            ' to 2, and Level moves 2 to 3 and finishes. Choosing Mixer while still at 0 falls to
            ' the Else, and the stage stays 0.
            If Block19_ConstructionStage = 0 And Backhoe = True Then
                Block19_ConstructionStage += 1
                ' The relative path is resolved against the process's current working directory;
                ' Image.FromFile throws if the file is not found there.
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once without waiting, and starting a new sound stops
                ' the one already playing, so quick clicks cut each other off.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block19_ConstructionStage = 1 And Mixer = True Then
                Block19_ConstructionStage += 1
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block19_ConstructionStage = 2 And Level = True Then
                Block19_ConstructionStage += 1
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Progress rises by exactly one per finished block. The increment sits only in the
                ' last-stage branch, which cannot run twice for this tile because of the next
                ' line.
                Global_Storage.BlockConstructionProgress += 1
                ' A disabled tile raises no Click events, so the finishing branch and the progress
                ' increment cannot repeat for this tile while it stays disabled.
                pb_Block_85.Enabled = False
                ' Called after the increment so that the check sees the count that includes this
                ' block.
                WorkOrderCompletedCheck()
            Else
                ' Reached when the selected tool does not fit the block's current stage. Neither
                ' the stage nor the picture changes, so the child can pick another tool and click
                ' again.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Order 4 needs two steps on block 63: Backhoe, then Landscaping, which finishes the
            ' block with the grass-and-tree picture.
            If Block63_ConstructionStage = 0 And Backhoe = True Then
                Block63_ConstructionStage += 1
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block63_ConstructionStage = 1 And Landscaping = True Then
                Block63_ConstructionStage += 1
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_85.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 needs two steps on block 14: Tractor, then Landscaping, which finishes the
            ' block with the dirt-path picture.
            If Block14_ConstructionStage = 0 And Tractor = True Then
                Block14_ConstructionStage += 1
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block14_ConstructionStage = 1 And Landscaping = True Then
                Block14_ConstructionStage += 1
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_85.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Order 6 reads and advances the same Block14_ConstructionStage field as the order 5
            ' branch above, so progress made on block 14 in either order is seen by the other.
            If Block14_ConstructionStage = 0 And Backhoe = True Then
                Block14_ConstructionStage += 1
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block14_ConstructionStage = 1 And Landscaping = True Then
                Block14_ConstructionStage += 1
                ' Order 6 finishes block 14 with the forest picture, while order 5 gives the same
                ' block a path picture.
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_85.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Tile 86 stands for block 20 in order 3 (Backhoe, Mixer, Level) and block 15 in order 5
    ''' (Tractor, Landscaping). Other orders leave a click with no effect.
    ''' </summary>
    Private Sub pb_Block_86_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_86.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block20_ConstructionStage = 0 And Backhoe = True Then
                Block20_ConstructionStage += 1
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block20_ConstructionStage = 1 And Mixer = True Then
                Block20_ConstructionStage += 1
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block20_ConstructionStage = 2 And Level = True Then
                Block20_ConstructionStage += 1
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Example: if orders 3's four tiles (85 to 88) are all finished this way, progress
                ' rises by four in total, one per tile.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_86.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block15_ConstructionStage = 0 And Tractor = True Then
                Block15_ConstructionStage += 1
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block15_ConstructionStage = 1 And Landscaping = True Then
                Block15_ConstructionStage += 1
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_86.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Tile 87 stands for block 11 in order 2 and block 21 in orders 3 and 5. Order 2's block needs
    ''' four steps: Backhoe, Cement, Level, Tractor.
    ''' </summary>
    Private Sub pb_Block_87_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_87.Click
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block11_ConstructionStage = 0 And Backhoe = True Then
                Block11_ConstructionStage += 1
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block11_ConstructionStage = 1 And Cement = True Then
                Block11_ConstructionStage += 1
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block11_ConstructionStage = 2 And Level = True Then
                Block11_ConstructionStage += 1
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block11_ConstructionStage = 3 And Tractor = True Then
                Block11_ConstructionStage += 1
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_7_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_87.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Orders 3 and 5 on this tile both use Block21_ConstructionStage, so the stage left by
            ' one order is the starting stage for the other.
            If Block21_ConstructionStage = 0 And Backhoe = True Then
                Block21_ConstructionStage += 1
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block21_ConstructionStage = 1 And Mixer = True Then
                Block21_ConstructionStage += 1
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block21_ConstructionStage = 2 And Level = True Then
                Block21_ConstructionStage += 1
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_87.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5's first step here tests Tractor against the same shared counter, so it
            ' matches only while the counter is still 0.
            If Block21_ConstructionStage = 0 And Tractor = True Then
                Block21_ConstructionStage += 1
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block21_ConstructionStage = 1 And Landscaping = True Then
                Block21_ConstructionStage += 1
                ' This tile gets the T-shaped path picture in order 5, while tiles 85, 86 and 88
                ' get the straight path picture.
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_T_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_87.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Tile 88 stands for block 8 in order 1, block 12 in order 2, block 22 in order 3, and block
    ''' 16 in order 5. Order 4 and any other order leave a click here with no effect.
    ''' </summary>
    Private Sub pb_Block_88_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_88.Click
        If Global_Storage.WorkOrderNumber = 1 Then
            ' Order 1 needs two steps: Backhoe moves stage 0 to 1, and Landscaping moves 1 to 2,
            ' finishing the block.
            If Block8_ConstructionStage = 0 And Backhoe = True Then
                Block8_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block8_ConstructionStage = 1 And Landscaping = True Then
                Block8_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_88.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 2 Then
            ' Order 2 follows the same four steps as tile 87 in that order, so both tiles pass
            ' through the same clay, desert and parking pictures.
            If Block12_ConstructionStage = 0 And Backhoe = True Then
                Block12_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block12_ConstructionStage = 1 And Cement = True Then
                Block12_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block12_ConstructionStage = 2 And Level = True Then
                Block12_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block12_ConstructionStage = 3 And Tractor = True Then
                Block12_ConstructionStage += 1
                ' This tile ends on a different parking-lot picture from tile 87, so the two
                ' finished tiles show different parts of the lot.
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_88.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Order 3 uses the same three-step path (Backhoe, Mixer, Level) as tiles 85, 86 and
            ' 87, ending on the sidewalk picture.
            If Block22_ConstructionStage = 0 And Backhoe = True Then
                Block22_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block22_ConstructionStage = 1 And Mixer = True Then
                Block22_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block22_ConstructionStage = 2 And Level = True Then
                Block22_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_88.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 uses the two-step path Tractor then Landscaping. Block16_ConstructionStage
            ' is used only here, so this block's progress is separate from every other tile's.
            If Block16_ConstructionStage = 0 And Tractor = True Then
                Block16_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block16_ConstructionStage = 1 And Landscaping = True Then
                Block16_ConstructionStage += 1
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_88.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        End If
    End Sub

End Class

Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Handles work orders 3, 4 and 5 for this square. Under any other order number no branch runs,
    ''' so the click makes no sound and changes no state.
    ''' </summary>
    Private Sub pb_Block_77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_77.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Order 3 takes three steps. Traced: stage 0 with Backhoe goes to 1, stage 1 with
            ' Mixer goes to 2, and stage 2 with Level goes to 3 and finishes. Tapping with Backhoe
            ' again at stage 1 fails every test and plays try-again, leaving the stage at 1. The
            ' stage is tested first, so a correct tool at the wrong stage also fails.
            If Block12_ConstructionStage = 0 And Backhoe = True Then
                Block12_ConstructionStage = Block12_ConstructionStage + 1
                ' Image.FromFile resolves this relative path against the process's current
                ' directory and throws if the file is missing or unreadable. The counter has
                ' already been raised by then, so a failed load leaves the counter one step ahead
                ' of the picture.
                pb_Block_77.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once, so the handler finishes while the sound is
                ' still playing.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block12_ConstructionStage = 1 And Mixer = True Then
                Block12_ConstructionStage = Block12_ConstructionStage + 1
                pb_Block_77.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block12_ConstructionStage = 2 And Level = True Then
                Block12_ConstructionStage = Block12_ConstructionStage + 1
                pb_Block_77.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Each square adds to the progress count only once. The box is disabled on the
                ' next line, and a disabled control raises no Click, so this branch cannot run a
                ' second time.
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_77.Enabled = False
                ' This call comes after the increment, so the check sees the new total.
                WorkOrderCompletedCheck()
            Else
                ' Reached for a wrong tool, or for a stage that no branch accepts (for example 3
                ' after finishing). No counter or picture changes.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then

            ' Order 4 takes two steps, Backhoe and then Landscaping, and its final picture comes
            ' from the Completed_Blocks folder.
            If Block61_ConstructionStage = 0 And Backhoe = True Then
                Block61_ConstructionStage = Block61_ConstructionStage + 1
                pb_Block_77.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block61_ConstructionStage = 1 And Landscaping = True Then
                Block61_ConstructionStage = Block61_ConstructionStage + 1
                pb_Block_77.BackgroundImage = System.Drawing.Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_77.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 takes two steps. The first needs the Tractor flag and plays the Tractor_Idle
            ' resource.
            If Block19_ConstructionStage = 0 And Tractor = True Then
                Block19_ConstructionStage = Block19_ConstructionStage + 1
                pb_Block_77.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block19_ConstructionStage = 1 And Landscaping = True Then
                Block19_ConstructionStage = Block19_ConstructionStage + 1
                ' In order 5, squares 77 and 81 end on the T-path picture and squares 78 to 80 end
                ' on the straight path picture.
                pb_Block_77.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Dirt_Grass_T_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_77.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square 78 takes part only in orders 3 and 5. A tap under any other order is ignored with no
    ''' sound.
    ''' </summary>
    Private Sub pb_Block_78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_78.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Uses the same three steps as square 77 in order 3, but counts on Block13, which
            ' pb_Block_81 also advances in order 6.
            If Block13_ConstructionStage = 0 And Backhoe = True Then
                Block13_ConstructionStage = Block13_ConstructionStage + 1
                pb_Block_78.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block13_ConstructionStage = 1 And Mixer = True Then
                Block13_ConstructionStage = Block13_ConstructionStage + 1
                pb_Block_78.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block13_ConstructionStage = 2 And Level = True Then
                Block13_ConstructionStage = Block13_ConstructionStage + 1
                pb_Block_78.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_78.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 counts on Block9. Landscaping at stage 0 plays try-again because Tractor
            ' must come first.
            If Block9_ConstructionStage = 0 And Tractor = True Then
                Block9_ConstructionStage = Block9_ConstructionStage + 1
                pb_Block_78.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block9_ConstructionStage = 1 And Landscaping = True Then
                Block9_ConstructionStage = Block9_ConstructionStage + 1
                pb_Block_78.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_78.Enabled = False
                ' Disable, count and check follow the same order as every other finishing branch.
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square 79 follows square 78, counting on Block14 in order 3 and Block10 in order 5.
    ''' </summary>
    Private Sub pb_Block_79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_79.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block14_ConstructionStage = 0 And Backhoe = True Then
                Block14_ConstructionStage = Block14_ConstructionStage + 1
                pb_Block_79.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block14_ConstructionStage = 1 And Mixer = True Then
                Block14_ConstructionStage = Block14_ConstructionStage + 1
                pb_Block_79.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)


            ElseIf Block14_ConstructionStage = 2 And Level = True Then
                ' Stage 2 with Level is the only way to reach 3. After this step the box is
                ' disabled, so no later tap can move the counter past 3.
                Block14_ConstructionStage = Block14_ConstructionStage + 1
                pb_Block_79.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_79.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 counts on Block10 and follows the same Tractor then Landscaping steps as the
            ' other squares in that order.
            If Block10_ConstructionStage = 0 And Tractor = True Then
                Block10_ConstructionStage = Block10_ConstructionStage + 1
                pb_Block_79.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block10_ConstructionStage = 1 And Landscaping = True Then
                Block10_ConstructionStage = Block10_ConstructionStage + 1
                pb_Block_79.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_79.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square 80 is the only square here that takes part in work order 1. It also takes part in
    ''' orders 3 and 5, each with its own counter.
    ''' </summary>
    Private Sub pb_Block_80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_80.Click
        If Global_Storage.WorkOrderNumber = 1 Then
            ' Order 1 counts on Block6 and uses the two-step Backhoe then Landscaping order, like
            ' order 4 on squares 77 and 81.
            If Block6_ConstructionStage = 0 And Backhoe = True Then
                Block6_ConstructionStage = Block6_ConstructionStage + 1
                pb_Block_80.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block6_ConstructionStage = 1 And Landscaping = True Then
                Block6_ConstructionStage = Block6_ConstructionStage + 1
                pb_Block_80.BackgroundImage = System.Drawing.Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_80.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Order 3 counts on Block15 and needs Backhoe, Mixer and then Level.
            If Block15_ConstructionStage = 0 And Backhoe = True Then
                Block15_ConstructionStage = Block15_ConstructionStage + 1
                pb_Block_80.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block15_ConstructionStage = 1 And Mixer = True Then
                Block15_ConstructionStage = Block15_ConstructionStage + 1
                pb_Block_80.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)

            ElseIf Block15_ConstructionStage = 2 And Level = True Then
                Block15_ConstructionStage = Block15_ConstructionStage + 1
                pb_Block_80.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_80.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 counts on Block11. Traced: Tractor moves 0 to 1, and Landscaping then moves
            ' 1 to 2 and finishes the square.
            If Block11_ConstructionStage = 0 And Tractor = True Then
                Block11_ConstructionStage = Block11_ConstructionStage + 1
                pb_Block_80.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block11_ConstructionStage = 1 And Landscaping = True Then
                Block11_ConstructionStage = Block11_ConstructionStage + 1
                pb_Block_80.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_80.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square 81 handles orders 3, 4, 5 and 6, the most of any square here. Each order has its own
    ''' counter except order 6, which uses Block13, the same counter as pb_Block_78 in order 3.
    ''' </summary>
    Private Sub pb_Block_81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_81.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block16_ConstructionStage = 0 And Backhoe = True Then
                Block16_ConstructionStage = Block16_ConstructionStage + 1
                pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)

            ElseIf Block16_ConstructionStage = 1 And Mixer = True Then
                Block16_ConstructionStage = Block16_ConstructionStage + 1
                pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)


            ElseIf Block16_ConstructionStage = 2 And Level = True Then
                Block16_ConstructionStage = Block16_ConstructionStage + 1
                pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_81.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then


            ' Order 4 counts on Block62: Backhoe first, then Landscaping for the completed tree
            ' picture.
            If Block62_ConstructionStage = 0 And Backhoe = True Then
                Block62_ConstructionStage = Block62_ConstructionStage + 1
                pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block62_ConstructionStage = 1 And Landscaping = True Then
                Block62_ConstructionStage = Block62_ConstructionStage + 1
                pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_81.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 counts on Block20 and ends on the T-path picture, like square 77.
            If Block20_ConstructionStage = 0 And Tractor = True Then
                Block20_ConstructionStage = Block20_ConstructionStage + 1
                pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block20_ConstructionStage = 1 And Landscaping = True Then
                Block20_ConstructionStage = Block20_ConstructionStage + 1
                pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Dirt_Grass_T_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_81.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Because Block13 is shared with pb_Block_78, the value it holds when order 6 begins
            ' decides what a tap does here. At 0 the square expects Backhoe, at 1 it expects
            ' Landscaping, and any other value matches no branch and only plays try-again.
            If Block13_ConstructionStage = 0 And Backhoe = True Then
                Block13_ConstructionStage = Block13_ConstructionStage + 1
                pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block13_ConstructionStage = 1 And Landscaping = True Then
                Block13_ConstructionStage = Block13_ConstructionStage + 1
                ' The finished picture for order 6 is the forest picture, unlike the tree or path
                ' pictures of the other orders.
                pb_Block_81.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_81.Enabled = False
                ' Progress has already been raised and the box disabled before this call, so the
                ' completion check sees the finished square the same way it does in every other
                ' branch.
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

End Class

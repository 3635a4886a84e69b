Partial Public Class Work_Order_Map

#Region "Block Click"
    ''' <summary>
    ''' pb_Block_50 is the square for Block2 in work order 1 (backhoe, then landscaping) and for
    ''' Block20 in work order 4 (backhoe, dump truck, then level). For any other order number the
    ''' click matches neither branch and nothing happens, not even the try-again sound.
    ''' </summary>
    Private Sub pb_Block_50_Click(sender As Object, e As EventArgs) Handles pb_Block_50.Click
        ' WorkOrderNumber is read on every click, so a change to it on Global_Storage at once
        ' switches which counter and which tool sequence this square uses.
        If Global_Storage.WorkOrderNumber = 1 Then
            ' Both the stage and the tool must match. A correct tool at the wrong stage, such as
            ' landscaping on a fresh block, fails every condition and lands in the Else. Trace:
            ' with the counter at 0 and Backhoe True it becomes 1 and shows clay; with the counter
            ' at 1 and Landscaping True it becomes 2 and shows the finished grass-and-tree
            ' picture.
            If Block2_ConstructionStage = 0 And Backhoe = True Then
                Block2_ConstructionStage += 1
                ' Image.FromFile resolves this relative path against the process's current working
                ' directory and throws if the file is missing, so the Images folder must be found
                ' there at run time.
                pb_Block_50.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once, so the click handler is not blocked. Starting a
                ' new sound stops any sound still playing, so quick clicks cut each other off.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 1 And Landscaping = True Then
                Block2_ConstructionStage += 1
                pb_Block_50.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Progress is raised before WorkOrderCompletedCheck so the check already counts
                ' this block. Each finished block adds exactly one, however many stages it took.
                Global_Storage.BlockConstructionProgress += 1
                ' A disabled PictureBox raises no Click, so this finishing branch runs at most
                ' once for this square. A finished block therefore can't fall into the Else and
                ' play the try-again sound.
                pb_Block_50.Enabled = False
                ' Called last, after the picture, sound, progress and Enabled changes, so whatever
                ' it does sees the block in its final state.
                WorkOrderCompletedCheck()
            Else
                ' Reached on a wrong tool or a tool used out of order. The counter and picture
                ' stay as they were, so the player can retry with the right tool.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Block20 takes three steps. Its first two only change the picture and sound, and
            ' progress counts it only at the level step, when the counter goes from 2 to 3.
            If Block20_ConstructionStage = 0 And Backhoe = True Then
                Block20_ConstructionStage += 1
                pb_Block_50.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block20_ConstructionStage = 1 And DumpTruck = True Then
                ' The dump-truck step is the middle of the three and leaves progress untouched.
                Block20_ConstructionStage += 1
                pb_Block_50.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block20_ConstructionStage = 2 And Level = True Then
                ' A counter value of 3 is final for this block. No branch tests for it, because
                ' the box is disabled in this same step.
                Block20_ConstructionStage += 1
                pb_Block_50.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_50.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_51 serves three orders with different counters: Block21 in order 4, Block24 in
    ''' order 5 and Block9 in order 6. The order number alone picks which counter and which tool
    ''' sequence apply.
    ''' </summary>
    Private Sub pb_Block_51_Click(sender As Object, e As EventArgs) Handles pb_Block_51.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block21_ConstructionStage = 0 And Backhoe = True Then
                Block21_ConstructionStage += 1
                pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block21_ConstructionStage = 1 And DumpTruck = True Then
                Block21_ConstructionStage += 1
                pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block21_ConstructionStage = 2 And Level = True Then
                Block21_ConstructionStage += 1
                pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_51.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 starts this block with the tractor instead of the backhoe and finishes in
            ' two steps, not three.
            If Block24_ConstructionStage = 0 And Tractor = True Then
                Block24_ConstructionStage += 1
                pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block24_ConstructionStage = 1 And Landscaping = True Then
                Block24_ConstructionStage += 1
                ' Second and last step for order 5: the counter goes from 1 to 2, adds one to
                ' progress and disables the square.
                pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_2_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_51.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block9 follows the two-step pattern of backhoe, then landscaping, but ends on the
            ' forest picture rather than the grass-and-tree picture used in order 1.
            If Block9_ConstructionStage = 0 And Backhoe = True Then
                Block9_ConstructionStage += 1
                pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block9_ConstructionStage = 1 And Landscaping = True Then
                Block9_ConstructionStage += 1
                ' Finishing picture for Block9. pb_Block_55 uses the same picture for Block10 in
                ' this order.
                pb_Block_51.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_51.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_52 handles Block22 under order 4 and Block24 under order 6. Both take three steps
    ''' and differ only in the middle tool (dump truck or mixer) and the final picture.
    ''' </summary>
    Private Sub pb_Block_52_Click(sender As Object, e As EventArgs) Handles pb_Block_52.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block22_ConstructionStage = 0 And Backhoe = True Then
                Block22_ConstructionStage += 1
                pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block22_ConstructionStage = 1 And DumpTruck = True Then
                Block22_ConstructionStage += 1
                pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block22_ConstructionStage = 2 And Level = True Then
                Block22_ConstructionStage += 1
                pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_52.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block24_ConstructionStage = 0 And Backhoe = True Then
                Block24_ConstructionStage += 1
                pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block24_ConstructionStage = 1 And Mixer = True Then
                ' Under order 6 the middle step uses the mixer. The last step shows a sidewalk,
                ' the same sequence that pb_Block_53 and pb_Block_54 use in this order.
                Block24_ConstructionStage += 1
                pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block24_ConstructionStage = 2 And Level = True Then
                Block24_ConstructionStage += 1
                pb_Block_52.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_52.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_53 handles Block7 under order 3, Block23 under order 4 and Block25 under order 6.
    ''' Orders 3 and 6 use the mixer sequence ending on a sidewalk; order 4 uses the dump-truck
    ''' sequence ending on desert.
    ''' </summary>
    Private Sub pb_Block_53_Click(sender As Object, e As EventArgs) Handles pb_Block_53.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Trace for Block7: the backhoe takes it from 0 to 1 and shows clay; the mixer takes
            ' it from 1 to 2 and shows the plain clay picture; the level takes it from 2 to 3,
            ' shows the sidewalk, adds one to progress and disables the square.
            If Block7_ConstructionStage = 0 And Backhoe = True Then
                Block7_ConstructionStage += 1
                pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 1 And Mixer = True Then
                Block7_ConstructionStage += 1
                pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 2 And Level = True Then
                Block7_ConstructionStage += 1
                pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_53.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Every order 4 square here, pb_Block_50 through pb_Block_56, follows this backhoe,
            ' dump truck, level sequence. Once all seven are finished, this form has added seven
            ' to the progress count for that order.
            If Block23_ConstructionStage = 0 And Backhoe = True Then
                Block23_ConstructionStage += 1
                pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block23_ConstructionStage = 1 And DumpTruck = True Then
                Block23_ConstructionStage += 1
                pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block23_ConstructionStage = 2 And Level = True Then
                Block23_ConstructionStage += 1
                pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_53.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Under order 6 this square builds Block25 with the mixer sequence and ends on the
            ' sidewalk picture.
            If Block25_ConstructionStage = 0 And Backhoe = True Then
                Block25_ConstructionStage += 1
                pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block25_ConstructionStage = 1 And Mixer = True Then
                Block25_ConstructionStage += 1
                pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block25_ConstructionStage = 2 And Level = True Then
                Block25_ConstructionStage += 1
                pb_Block_53.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_53.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_54 handles Block3 under order 1, Block24 under order 4 and Block31 under order 6.
    ''' Under order 1 it pairs with pb_Block_50 as the two grass-and-tree squares; under order 6 it
    ''' uses the mixer sequence.
    ''' </summary>
    Private Sub pb_Block_54_Click(sender As Object, e As EventArgs) Handles pb_Block_54.Click
        If Global_Storage.WorkOrderNumber = 1 Then
            ' Same two steps as Block2 on pb_Block_50. Finishing both squares under order 1 adds
            ' two to the progress count from this form.
            If Block3_ConstructionStage = 0 And Backhoe = True Then
                Block3_ConstructionStage += 1
                pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 1 And Landscaping = True Then
                Block3_ConstructionStage += 1
                pb_Block_54.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_54.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Under order 4 this counter must reach 3 through the backhoe, dump truck and level,
            ' ending on the desert picture.
            If Block24_ConstructionStage = 0 And Backhoe = True Then
                Block24_ConstructionStage += 1
                pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block24_ConstructionStage = 1 And DumpTruck = True Then
                Block24_ConstructionStage += 1
                pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block24_ConstructionStage = 2 And Level = True Then
                Block24_ConstructionStage += 1
                pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_54.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block31 is read only in this branch. It follows the mixer sequence and ends on the
            ' sidewalk picture.
            If Block31_ConstructionStage = 0 And Backhoe = True Then
                Block31_ConstructionStage += 1
                pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block31_ConstructionStage = 1 And Mixer = True Then
                Block31_ConstructionStage += 1
                pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block31_ConstructionStage = 2 And Level = True Then
                Block31_ConstructionStage += 1
                pb_Block_54.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_54.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_55 handles Block25 under order 4 (the dump-truck sequence to desert) and Block10
    ''' under order 6 (backhoe, then landscaping, to forest). Under any other order a click does
    ''' nothing.
    ''' </summary>
    Private Sub pb_Block_55_Click(sender As Object, e As EventArgs) Handles pb_Block_55.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block25_ConstructionStage = 0 And Backhoe = True Then
                Block25_ConstructionStage += 1
                pb_Block_55.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block25_ConstructionStage = 1 And DumpTruck = True Then
                Block25_ConstructionStage += 1
                pb_Block_55.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block25_ConstructionStage = 2 And Level = True Then
                Block25_ConstructionStage += 1
                pb_Block_55.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_55.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block10 mirrors Block9 on pb_Block_51: two steps ending on the forest picture. Order
            ' 6 therefore gets two forest squares and three sidewalk squares from this form.
            If Block10_ConstructionStage = 0 And Backhoe = True Then
                Block10_ConstructionStage += 1
                pb_Block_55.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block10_ConstructionStage = 1 And Landscaping = True Then
                Block10_ConstructionStage += 1
                pb_Block_55.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_55.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_56 takes part only in order 4. Under any other order a click does nothing and plays
    ''' no sound.
    ''' </summary>
    Private Sub pb_Block_56_Click(sender As Object, e As EventArgs) Handles pb_Block_56.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            ' Example: with only DumpTruck selected on a fresh block, the first condition fails on
            ' the tool, the second on the counter (0, not 1) and the third on both. The Else plays
            ' the try-again sound and the counter stays 0.
            If Block26_ConstructionStage = 0 And Backhoe = True Then
                Block26_ConstructionStage += 1
                pb_Block_56.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block26_ConstructionStage = 1 And DumpTruck = True Then
                Block26_ConstructionStage += 1
                pb_Block_56.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block26_ConstructionStage = 2 And Level = True Then
                Block26_ConstructionStage += 1
                pb_Block_56.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                ' Disabled in the same step that adds progress, as in every other finishing
                ' branch, so this square's work for order 4 is counted once.
                pb_Block_56.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

#End Region

End Class

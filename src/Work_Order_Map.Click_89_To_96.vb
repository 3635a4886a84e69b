Partial Public Class Work_Order_Map

    ''' <summary>
    ''' One map square serving four work orders. Global_Storage.WorkOrderNumber picks which counter
    ''' and which tool sequence apply. Any other number, such as 6 for this square, falls through
    ''' every branch, so the click does nothing and plays no sound. Global_Storage must refer to an
    ''' object before the first click, otherwise reading WorkOrderNumber throws a
    ''' NullReferenceException.
    ''' </summary>
    Private Sub pb_Block_89_Click(sender As Object, e As EventArgs) Handles pb_Block_89.Click
        '------------------work order 2--------------------------------------------------------------------------
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Work order 2 runs Backhoe, Cement, Level, Tractor over stages 0 to 3. For example,
            ' at stage 0 with only Cement True, the first test fails on Backhoe and the second
            ' fails because the stage is not 1. The same holds for the rest, so the Else plays
            ' Try_again and Block13 stays 0.
            If Block13_ConstructionStage = 0 And Backhoe = True Then
                ' The counter is raised first, so the next click is judged against the new stage.
                ' It is raised even if the picture load on the next line throws.
                Block13_ConstructionStage = Block13_ConstructionStage + 1 'incerement block construction
                ' Image.FromFile resolves this relative path against the process's current
                ' directory and throws if the file is absent. Every square at the same stage of
                ' the same sequence loads the same file, so they look alike.
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once, so the form stays responsive while the sound
                ' plays.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block13_ConstructionStage = 1 And Cement = True Then
                ' The second step needs Cement in this work order. The three-step sequences below
                ' use Mixer at the same stage.
                Block13_ConstructionStage = Block13_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block13_ConstructionStage = 2 And Level = True Then
                ' The Desert picture marks stage 3 here. Only the Tractor branch can follow it.
                Block13_ConstructionStage = Block13_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block13_ConstructionStage = 3 And Tractor = True Then
                Block13_ConstructionStage = Block13_ConstructionStage + 1 'incerement block construction
                ' The last of four steps swaps to a Parking_Lot picture. Block13 ends at 4 and is
                ' never tested again, because the box is disabled below.
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_9_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                ' The value raised here is the shared BlockConstructionProgress on Global_Storage,
                ' not this plot's counter. It rises once per finished plot and never per step,
                ' because the box is disabled straight after and cannot be clicked again.
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                ' A disabled PictureBox raises no Click events, which is what locks the plot. None
                ' of these handlers set Enabled back to True, so a square finished in work order 2
                ' also ignores clicks in work orders 3 to 5 unless it is re-enabled.
                Me.pb_Block_89.Enabled = False 'disable button
                ' Called last, after the progress count has risen and the box is locked, so the
                ' check runs with this plot already counted.
                WorkOrderCompletedCheck()
            Else
                ' Reached by a wrong tool for the current stage, or by no tool selected. Only a
                ' sound plays, and no counter or picture changes.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
            '------------------------ work order 3-------------------------------------------------------------------------
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Work order 3 uses its own counter, Block23, so the stage reached in work order 2
            ' does not carry over. The three steps are Backhoe, Mixer, Level, ending on a Sidewalk
            ' picture.
            If Block23_ConstructionStage = 0 And Backhoe = True Then
                Block23_ConstructionStage = Block23_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block23_ConstructionStage = 1 And Mixer = True Then
                ' The Mixer is accepted only at stage 1. Picking it first, at stage 0, lands in
                ' the Else.
                Block23_ConstructionStage = Block23_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block23_ConstructionStage = 2 And Level = True Then
                Block23_ConstructionStage = Block23_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' The third accepted click finishes the plot, and Block23 ends at 3.
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_89.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
            '------------------------ work order 4-------------------------------------------------------------------------
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Work order 4 gives this square just two steps, Backhoe then Landscaping, with the
            ' finishing picture taken from Completed_Blocks.
            If Block64_ConstructionStage = 0 And Backhoe = True Then
                Block64_ConstructionStage = Block64_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block64_ConstructionStage = 1 And Landscaping = True Then
                Block64_ConstructionStage = Block64_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Block64 ends at 2, yet progress rises by one exactly as after four steps.
                ' BlockConstructionProgress therefore counts finished plots, not steps taken.
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_89.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
            '------------------------ work order 5-------------------------------------------------------------------------
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Work order 5 starts with the Tractor instead of the Backhoe. Block17 must reach 1
            ' through it before Landscaping is accepted.
            If Block17_ConstructionStage = 0 And Tractor = True Then
                Block17_ConstructionStage = Block17_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block17_ConstructionStage = 1 And Landscaping = True Then
                Block17_ConstructionStage = Block17_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_89.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Two accepted clicks finish this plot, adding one to progress.
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_89.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Square 90 answers only in work orders 3 and 5, and clicks in any other work order are
    ''' silently ignored. It follows the same sequences pb_Block_89 uses in those orders but with
    ''' separate counters, Block24 and Block18. Both squares must therefore be finished
    ''' independently, and each adds one to progress.
    ''' </summary>
    Private Sub pb_Block_90_Click(sender As Object, e As EventArgs) Handles pb_Block_90.Click
        '------------------------work order 3 ---------------------------------------------------------------------
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Block24 walks 0 to 3 through Backhoe, Mixer, Level.
            If Block24_ConstructionStage = 0 And Backhoe = True Then
                Block24_ConstructionStage = Block24_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block24_ConstructionStage = 1 And Mixer = True Then
                Block24_ConstructionStage = Block24_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block24_ConstructionStage = 2 And Level = True Then
                Block24_ConstructionStage = Block24_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' In work order 3, squares 89, 90 and 95 each add one here, so these handlers
                ' raise progress by 3 in that work order.
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_90.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
            '------------------------work order 5 ---------------------------------------------------------------------
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Block18 needs the Tractor at stage 0, then Landscaping at stage 1.
            If Block18_ConstructionStage = 0 And Tractor = True Then
                Block18_ConstructionStage = Block18_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block18_ConstructionStage = 1 And Landscaping = True Then
                Block18_ConstructionStage = Block18_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_90.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' In work order 5, squares 89 and 90 together add 2 to progress.
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_90.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Square 91 responds only in work order 4 and uses the three-step sidewalk sequence with
    ''' counter Block46. Clicks in other work orders play no sound at all.
    ''' </summary>
    Private Sub pb_Block_91_Click(sender As Object, e As EventArgs) Handles pb_Block_91.Click
        '-----------------------------------work order 4-------------------------------------------------------------
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block46_ConstructionStage = 0 And Backhoe = True Then
                Block46_ConstructionStage = Block46_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block46_ConstructionStage = 1 And Mixer = True Then
                Block46_ConstructionStage = Block46_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block46_ConstructionStage = 2 And Level = True Then
                Block46_ConstructionStage = Block46_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_91.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' In work order 4, seven squares finish this way (89 and 91 to 96), so these
                ' handlers add up to 7 to progress in that work order.
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_91.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same sidewalk sequence as square 91, but driven by its own counter, Block47. Progress on one
    ''' square never advances the other.
    ''' </summary>
    Private Sub pb_Block_92_Click(sender As Object, e As EventArgs) Handles pb_Block_92.Click
        '-----------------------------------work order 4-------------------------------------------------------------

        If Global_Storage.WorkOrderNumber = 4 Then
            ' Stage 0 accepts only the Backhoe. Any other tool falls through to Try_again.
            If Block47_ConstructionStage = 0 And Backhoe = True Then
                Block47_ConstructionStage = Block47_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block47_ConstructionStage = 1 And Mixer = True Then
                Block47_ConstructionStage = Block47_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block47_ConstructionStage = 2 And Level = True Then
                Block47_ConstructionStage = Block47_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_92.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_92.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Square 93 follows the work order 4 sidewalk sequence with counter Block48.
    ''' </summary>
    Private Sub pb_Block_93_Click(sender As Object, e As EventArgs) Handles pb_Block_93.Click
        '-----------------------------------work order 4-------------------------------------------------------------

        If Global_Storage.WorkOrderNumber = 4 Then
            ' The counter must pass 0, 1, 2 in order, and no tool skips a stage.
            If Block48_ConstructionStage = 0 And Backhoe = True Then
                Block48_ConstructionStage = Block48_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block48_ConstructionStage = 1 And Mixer = True Then
                Block48_ConstructionStage = Block48_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block48_ConstructionStage = 2 And Level = True Then
                Block48_ConstructionStage = Block48_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_93.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_93.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Square 94 follows the work order 4 sidewalk sequence with counter Block49.
    ''' </summary>
    Private Sub pb_Block_94_Click(sender As Object, e As EventArgs) Handles pb_Block_94.Click
        '-----------------------------------work order 4-------------------------------------------------------------

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block49_ConstructionStage = 0 And Backhoe = True Then
                Block49_ConstructionStage = Block49_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_94.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block49_ConstructionStage = 1 And Mixer = True Then
                Block49_ConstructionStage = Block49_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_94.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block49_ConstructionStage = 2 And Level = True Then
                ' The third step locks the square and counts it, as in the other work order 4
                ' squares.
                Block49_ConstructionStage = Block49_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_94.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_94.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Square 95 shows that the number of steps depends on the work order, not the square. Work
    ''' order 3 uses two steps (Backhoe, Landscaping) on Block5, while work order 4 uses the
    ''' three-step sidewalk sequence on Block50.
    ''' </summary>
    Private Sub pb_Block_95_Click(sender As Object, e As EventArgs) Handles pb_Block_95.Click
        ' Work orders other than 3 and 4 skip both branches, so the click has no effect.
        If Global_Storage.WorkOrderNumber = 3 Then
            '------------------------work order 3 ---------------------------------------------------------------------
            If Block5_ConstructionStage = 0 And Backhoe = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_95.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 1 And Landscaping = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1 'incerement block construction
                ' Stage 1 with Landscaping finishes Block5 at 2 and shows the Completed_Blocks
                ' grass picture.
                Me.pb_Block_95.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_95.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            '------------------------work order 4 ---------------------------------------------------------------------
            If Block50_ConstructionStage = 0 And Backhoe = True Then
                ' Block50 is separate from Block5, so finishing the work order 3 plot does not
                ' start the work order 4 one. The square is disabled at that point, though, so it
                ' will not take clicks unless re-enabled.
                Block50_ConstructionStage = Block50_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_95.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block50_ConstructionStage = 1 And Mixer = True Then
                Block50_ConstructionStage = Block50_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_95.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block50_ConstructionStage = 2 And Level = True Then
                Block50_ConstructionStage = Block50_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_95.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_95.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Square 96 covers work order 4 with Block51 and work order 6 with Block15. Among these
    ''' handlers it is the only square that responds in work order 6.
    ''' </summary>
    Private Sub pb_Block_96_Click(sender As Object, e As EventArgs) Handles pb_Block_96.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            '------------------------work order 4 ---------------------------------------------------------------------
            If Block51_ConstructionStage = 0 And Backhoe = True Then
                Block51_ConstructionStage = Block51_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_96.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block51_ConstructionStage = 1 And Mixer = True Then
                Block51_ConstructionStage = Block51_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_96.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block51_ConstructionStage = 2 And Level = True Then
                Block51_ConstructionStage = Block51_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_96.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_96.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            '------------------------work order 6 ---------------------------------------------------------------------
            If Block15_ConstructionStage = 0 And Backhoe = True Then
                ' Work order 6 uses two steps, Backhoe then Landscaping, on Block15.
                Block15_ConstructionStage = Block15_ConstructionStage + 1 'incerement block construction
                Me.pb_Block_96.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block15_ConstructionStage = 1 And Landscaping = True Then
                Block15_ConstructionStage = Block15_ConstructionStage + 1 'incerement block construction
                ' A Forest picture marks the finished plot in work order 6, unlike the
                ' Completed_Blocks grass used for the same tool pair elsewhere.
                Me.pb_Block_96.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' This is the single progress step these handlers give work order 6.
                Global_Storage.BlockConstructionProgress += 1 'increment the stage num
                Me.pb_Block_96.Enabled = False 'disable button
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
End Class

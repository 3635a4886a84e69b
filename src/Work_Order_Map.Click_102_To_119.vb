Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Moves pb_Block_102 one step. In work order 2 it uses Block14, and in work order 4 it uses
    ''' Block57. In any other work order the click does nothing, not even the try-again sound.
    ''' </summary>
    Private Sub pb_Block_102_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_102.Click
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Each test pairs the plot's current stage with the tool that stage needs. For
            ' example, at stage 0 with Cement picked, every test fails: stage is not 1 for Cement,
            ' and the other tests need other stages. The Else then plays the try-again sound and
            ' the stage stays 0.
            If Block14_ConstructionStage = 0 And Backhoe = True Then
                ' The counter is raised before the picture loads. If FromFile throws for a missing
                ' file, the stage has already moved on.
                Block14_ConstructionStage += 1
                ' The relative path is resolved against the process's current directory, not the
                ' form or the project, so the Images folder must sit there at run time.
                Me.pb_Block_102.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once, so the click does not wait for the sound to
                ' finish before the picture shows.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block14_ConstructionStage = 1 And Cement = True Then
                Block14_ConstructionStage += 1
                Me.pb_Block_102.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block14_ConstructionStage = 2 And Level = True Then
                Block14_ConstructionStage += 1
                Me.pb_Block_102.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block14_ConstructionStage = 3 And Tractor = True Then
                Block14_ConstructionStage += 1
                Me.pb_Block_102.BackgroundImage = System.Drawing.Image.FromFile("Images/Parking_Lot/Parking_4_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                ' The progress count is raised before WorkOrderCompletedCheck is called, so that
                ' check already sees this plot as finished.
                Global_Storage.BlockConstructionProgress += 1
                ' A disabled PictureBox raises no Click, so a finished plot cannot be counted
                ' twice. No test matches the final stage 4 in any case.
                Me.pb_Block_102.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' Reached whenever the picked tool does not fit the plot's stage, including when
                ' no tool is picked. It gives sound feedback only and changes no state.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' In work order 4 this box is a three-step sidewalk plot with its own counter,
            ' Block57. It starts at 0 whatever Block14 reached in work order 2.
            If Block57_ConstructionStage = 0 And Backhoe = True Then
                Block57_ConstructionStage += 1
                Me.pb_Block_102.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block57_ConstructionStage = 1 And Mixer = True Then
                Block57_ConstructionStage += 1
                Me.pb_Block_102.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block57_ConstructionStage = 2 And Level = True Then
                Block57_ConstructionStage += 1
                Me.pb_Block_102.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Three successful clicks here add exactly 1 to the shared progress. Progress
                ' counts finished plots, not steps.
                Global_Storage.BlockConstructionProgress += 1
                ' The box is disabled here just as in the work order 2 path, for the same reason.
                Me.pb_Block_102.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same stage-by-tool pattern as pb_Block_102, using Block15 in work order 2 and Block58 in
    ''' work order 4. Only the finished parking picture differs.
    ''' </summary>
    Private Sub pb_Block_103_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_103.Click
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block15_ConstructionStage = 0 And Backhoe = True Then
                Block15_ConstructionStage += 1
                Me.pb_Block_103.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block15_ConstructionStage = 1 And Cement = True Then
                Block15_ConstructionStage += 1
                Me.pb_Block_103.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block15_ConstructionStage = 2 And Level = True Then
                Block15_ConstructionStage += 1
                Me.pb_Block_103.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block15_ConstructionStage = 3 And Tractor = True Then
                Block15_ConstructionStage += 1
                ' The finished work order 2 picture is Parking_6 here, against Parking_4 on
                ' pb_Block_102. This lets neighbouring plots show different parts of the parking
                ' lot.
                Me.pb_Block_103.BackgroundImage = System.Drawing.Image.FromFile("Images/Parking_Lot/Parking_6_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_103.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Work order 4 path for this box. Its three steps and tools match pb_Block_102's work
            ' order 4 path, but the count is kept in Block58.
            If Block58_ConstructionStage = 0 And Backhoe = True Then
                Block58_ConstructionStage += 1
                Me.pb_Block_103.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block58_ConstructionStage = 1 And Mixer = True Then
                Block58_ConstructionStage += 1
                Me.pb_Block_103.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block58_ConstructionStage = 2 And Level = True Then
                Block58_ConstructionStage += 1
                Me.pb_Block_103.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Adds this plot to the work order 4 progress. It is then disabled and the
                ' completion check runs.
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_103.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for pb_Block_104, using Block16 in work order 2 and Block59 in work order 4.
    ''' </summary>
    Private Sub pb_Block_104_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_104.Click
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block16_ConstructionStage = 0 And Backhoe = True Then
                Block16_ConstructionStage += 1
                Me.pb_Block_104.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block16_ConstructionStage = 1 And Cement = True Then
                Block16_ConstructionStage += 1
                Me.pb_Block_104.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block16_ConstructionStage = 2 And Level = True Then
                Block16_ConstructionStage += 1
                Me.pb_Block_104.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block16_ConstructionStage = 3 And Tractor = True Then
                Block16_ConstructionStage += 1
                ' This box finishes work order 2 with the Parking_3 picture.
                Me.pb_Block_104.BackgroundImage = System.Drawing.Image.FromFile("Images/Parking_Lot/Parking_3_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_104.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Work order 4 path for pb_Block_104, counted in Block59. The sequence is Backhoe,
            ' Mixer, then Level.
            If Block59_ConstructionStage = 0 And Backhoe = True Then
                Block59_ConstructionStage += 1
                Me.pb_Block_104.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block59_ConstructionStage = 1 And Mixer = True Then
                Block59_ConstructionStage += 1
                Me.pb_Block_104.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block59_ConstructionStage = 2 And Level = True Then
                Block59_ConstructionStage += 1
                Me.pb_Block_104.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_104.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_105 takes part only in work order 4. Clicks in any other order are ignored without
    ''' a sound.
    ''' </summary>
    Private Sub pb_Block_105_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_105.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block60_ConstructionStage = 0 And Backhoe = True Then
                Block60_ConstructionStage += 1
                Me.pb_Block_105.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block60_ConstructionStage = 1 And Mixer = True Then
                Block60_ConstructionStage += 1
                Me.pb_Block_105.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block60_ConstructionStage = 2 And Level = True Then
                ' The last step raises Block60 to 3 and shows the sidewalk picture.
                Block60_ConstructionStage += 1
                Me.pb_Block_105.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_105.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_107 is a two-step plot in work order 4, counted in Block65. Backhoe digs it, and
    ''' Landscaping finishes it as grass with a tree.
    ''' </summary>
    Private Sub pb_Block_107_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_107.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block65_ConstructionStage = 0 And Backhoe = True Then
                Block65_ConstructionStage += 1
                Me.pb_Block_107.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block65_ConstructionStage = 1 And Landscaping = True Then
                Block65_ConstructionStage += 1
                Me.pb_Block_107.BackgroundImage = System.Drawing.Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Two successful clicks finish this plot and add 1 to progress. This matches the
                ' three- and four-step plots, so every plot counts the same whatever its length.
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_107.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same two-step pattern as pb_Block_107 for pb_Block_111 in work order 4, counted in Block66.
    ''' </summary>
    Private Sub pb_Block_111_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_111.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block66_ConstructionStage = 0 And Backhoe = True Then
                Block66_ConstructionStage += 1
                Me.pb_Block_111.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block66_ConstructionStage = 1 And Landscaping = True Then
                Block66_ConstructionStage += 1
                Me.pb_Block_111.BackgroundImage = System.Drawing.Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' After the count goes up, the box is disabled so further clicks cannot count it
                ' again, and the completion check runs.
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_111.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_112 is a two-step plot only in work order 6, counted in Block19. It finishes as
    ''' forest rather than the grass-and-tree picture used in work order 4.
    ''' </summary>
    Private Sub pb_Block_112_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_112.Click
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block19_ConstructionStage = 0 And Backhoe = True Then
                Block19_ConstructionStage += 1
                Me.pb_Block_112.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block19_ConstructionStage = 1 And Landscaping = True Then
                Block19_ConstructionStage += 1
                ' The forest picture comes from the Blocks folder, while the work order 4
                ' landscaped plots load theirs from Completed_Blocks.
                Me.pb_Block_112.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_112.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_113 is a three-step sidewalk plot in both work order 3 (Block28) and work order 6
    ''' (Block30). The two paths use the same tools and pictures but keep separate counters.
    ''' </summary>
    Private Sub pb_Block_113_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_113.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block28_ConstructionStage = 0 And Backhoe = True Then
                Block28_ConstructionStage += 1
                Me.pb_Block_113.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block28_ConstructionStage = 1 And Mixer = True Then
                Block28_ConstructionStage += 1
                Me.pb_Block_113.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block28_ConstructionStage = 2 And Level = True Then
                Block28_ConstructionStage += 1
                Me.pb_Block_113.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Adds this plot to the work order 3 progress, then disables the box and runs the
                ' completion check.
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_113.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Work order 6 starts from Block30 at 0, so finishing this plot in work order 3 does
            ' not carry over here.
            If Block30_ConstructionStage = 0 And Backhoe = True Then
                Block30_ConstructionStage += 1
                Me.pb_Block_113.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block30_ConstructionStage = 1 And Mixer = True Then
                Block30_ConstructionStage += 1
                Me.pb_Block_113.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block30_ConstructionStage = 2 And Level = True Then
                Block30_ConstructionStage += 1
                Me.pb_Block_113.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Adds this plot to the work order 6 progress, then disables the box and runs the
                ' completion check.
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_113.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_114 is the second work order 6 two-step forest plot, counted in Block20. It follows
    ''' the same steps as pb_Block_112.
    ''' </summary>
    Private Sub pb_Block_114_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_114.Click
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block20_ConstructionStage = 0 And Backhoe = True Then
                Block20_ConstructionStage += 1
                Me.pb_Block_114.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block20_ConstructionStage = 1 And Landscaping = True Then
                Block20_ConstructionStage += 1
                Me.pb_Block_114.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Adds this plot to the work order 6 progress. Like the other finishing steps, it
                ' disables the box and then runs the completion check.
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_114.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_115 is a work order 4 two-step plot counted in Block67. Backhoe, then Landscaping,
    ''' leads to grass with a tree.
    ''' </summary>
    Private Sub pb_Block_115_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_115.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block67_ConstructionStage = 0 And Backhoe = True Then
                Block67_ConstructionStage += 1
                Me.pb_Block_115.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block67_ConstructionStage = 1 And Landscaping = True Then
                Block67_ConstructionStage += 1
                Me.pb_Block_115.BackgroundImage = System.Drawing.Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Counts pb_Block_115 as finished in the work order 4 progress before the box is
                ' disabled.
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_115.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_119 is the last of the four work order 4 two-step plots, counted in Block68. It
    ''' behaves like pb_Block_107.
    ''' </summary>
    Private Sub pb_Block_119_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_119.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block68_ConstructionStage = 0 And Backhoe = True Then
                Block68_ConstructionStage += 1
                Me.pb_Block_119.BackgroundImage = System.Drawing.Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block68_ConstructionStage = 1 And Landscaping = True Then
                Block68_ConstructionStage += 1
                Me.pb_Block_119.BackgroundImage = System.Drawing.Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_119.Enabled = False
                ' The completion check runs after every finishing step here too, so the finished
                ' plots' order does not matter for when completion is checked.
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    '------------------------------------------------------------------------------------------------
End Class

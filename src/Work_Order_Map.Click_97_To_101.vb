Partial Public Class Work_Order_Map

    'Checking if the square has been filled by a construction tool

    ''' <summary>
    ''' Routes a click on box 97 to Block25 in order 3, Block52 in order 4 or Block16 in order 6. In
    ''' any other order the click does nothing, not even a sound. Example in order 3, with Block25
    ''' at 1 and only Level set: the stage-0 test fails on the stage, the stage-1 test fails on
    ''' Mixer and the stage-2 test fails on the stage, so the retry sound plays and Block25 stays at
    ''' 1.
    ''' </summary>
    Private Sub pb_Block_97_Click(sender As Object, e As EventArgs) Handles pb_Block_97.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Each branch pairs one stage with one tool, so the steps must come in order. A Level
            ' click on a fresh plot falls through to the retry sound.
            If Block25_ConstructionStage = 0 And Backhoe = True Then
                Block25_ConstructionStage += 1
                ' The counter is raised before the picture loads. Image.FromFile resolves this
                ' relative path against the process's current directory and throws if the file is
                ' absent, in which case the stage has already moved on and no sound plays.
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block25_ConstructionStage = 1 And Mixer = True Then
                Block25_ConstructionStage += 1
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block25_ConstructionStage = 2 And Level = True Then
                Block25_ConstructionStage += 1
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Only the final step counts toward the order. The counter is raised before
                ' WorkOrderCompletedCheck is called, so that call runs with this plot already
                ' counted.
                Global_Storage.BlockConstructionProgress += 1
                ' A finished counter matches no branch, so a further click would land on the retry
                ' sound. Disabling the box stops those clicks and keeps the plot from being
                ' counted twice. The box also stays unclickable in later work orders unless it is
                ' enabled again.
                pb_Block_97.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' Any click whose tool does not match the current stage ends here, including a
                ' click with no tool selected at all. The stage, the picture and the progress
                ' count stay as they were.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' The same three-step sidewalk sequence as order 3, but on Block52, so work done on
            ' this box during order 3 has no effect here.
            If Block52_ConstructionStage = 0 And Backhoe = True Then
                Block52_ConstructionStage += 1
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block52_ConstructionStage = 1 And Mixer = True Then
                Block52_ConstructionStage += 1
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block52_ConstructionStage = 2 And Level = True Then
                Block52_ConstructionStage += 1
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_97.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Order 6 uses a two-step route: Backhoe, then Landscaping, which turns the plot into
            ' forest. Block16 is therefore complete at stage 2.
            If Block16_ConstructionStage = 0 And Backhoe = True Then
                Block16_ConstructionStage += 1
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block16_ConstructionStage = 1 And Landscaping = True Then
                Block16_ConstructionStage += 1
                pb_Block_97.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_97.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Box 98 serves four orders: Block26 in order 3, Block53 in order 4, Block7 in order 5 and
    ''' Block29 in order 6. It is the only box with an order 5 branch, so order 5 has a single plot.
    ''' </summary>
    Private Sub pb_Block_98_Click(sender As Object, e As EventArgs) Handles pb_Block_98.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block26_ConstructionStage = 0 And Backhoe = True Then
                Block26_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block26_ConstructionStage = 1 And Mixer = True Then
                Block26_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block26_ConstructionStage = 2 And Level = True Then
                Block26_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_98.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block53_ConstructionStage = 0 And Backhoe = True Then
                Block53_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block53_ConstructionStage = 1 And Mixer = True Then
                Block53_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block53_ConstructionStage = 2 And Level = True Then
                Block53_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_98.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 is the longest route, six steps: Tape_Measure, Cement, Level, Multi_Meter,
            ' PaintBrush, Landscaping, taking Block7 from 0 to 6. Each middle step only swaps the
            ' picture and plays a sound. Only the sixth adds to BlockConstructionProgress and
            ' disables the box.
            If Block7_ConstructionStage = 0 And Tape_Measure = True Then
                Block7_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 1 And Cement = True Then
                Block7_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 2 And Level = True Then
                Block7_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 3 And Multi_Meter = True Then
                Block7_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 4 And PaintBrush = True Then
                Block7_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 5 And Landscaping = True Then
                Block7_ConstructionStage += 1
                ' This finishing picture comes from the Building_Blocks folder rather than Blocks,
                ' so that folder must also be present under the working directory.
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Building_Blocks/Maze_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_98.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block29 follows the Backhoe, Mixer, Level route of the order 3 plots, unlike the
            ' other order 6 plots, which finish with Landscaping.
            If Block29_ConstructionStage = 0 And Backhoe = True Then
                Block29_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block29_ConstructionStage = 1 And Mixer = True Then
                Block29_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block29_ConstructionStage = 2 And Level = True Then
                Block29_ConstructionStage += 1
                pb_Block_98.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_98.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Box 99 follows box 97's pattern: Block27 in order 3, Block54 in order 4 and Block17 in order
    ''' 6. Clicks in any other order are ignored.
    ''' </summary>
    Private Sub pb_Block_99_Click(sender As Object, e As EventArgs) Handles pb_Block_99.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block27_ConstructionStage = 0 And Backhoe = True Then
                Block27_ConstructionStage += 1
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block27_ConstructionStage = 1 And Mixer = True Then
                Block27_ConstructionStage += 1
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block27_ConstructionStage = 2 And Level = True Then
                Block27_ConstructionStage += 1
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_99.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block54_ConstructionStage = 0 And Backhoe = True Then
                Block54_ConstructionStage += 1
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block54_ConstructionStage = 1 And Mixer = True Then
                Block54_ConstructionStage += 1
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block54_ConstructionStage = 2 And Level = True Then
                Block54_ConstructionStage += 1
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_99.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Landscaping is checked only at stage 1, so choosing it first on a fresh plot plays
            ' the retry sound; Backhoe must come first.
            If Block17_ConstructionStage = 0 And Backhoe = True Then
                Block17_ConstructionStage += 1
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block17_ConstructionStage = 1 And Landscaping = True Then
                Block17_ConstructionStage += 1
                pb_Block_99.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_99.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Box 100 has no order 3 or order 5 branch. It drives Block55 in order 4 and Block18 in order
    ''' 6 only, and ignores clicks otherwise.
    ''' </summary>
    Private Sub pb_Block_100_Click(sender As Object, e As EventArgs) Handles pb_Block_100.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block55_ConstructionStage = 0 And Backhoe = True Then
                Block55_ConstructionStage += 1
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block55_ConstructionStage = 1 And Mixer = True Then
                Block55_ConstructionStage += 1
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block55_ConstructionStage = 2 And Level = True Then
                Block55_ConstructionStage += 1
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_100.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block18_ConstructionStage = 0 And Backhoe = True Then
                Block18_ConstructionStage += 1
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block18_ConstructionStage = 1 And Landscaping = True Then
                Block18_ConstructionStage += 1
                pb_Block_100.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_100.Enabled = False
                ' Order 6 has four plots in all: Block16, Block17 and Block18 on boxes 97, 99 and
                ' 100, and Block29 on box 98. Finishing all of them adds four to
                ' BlockConstructionProgress.
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Box 101 drives Block6 in order 3 and Block56 in order 4. Unlike the other order 3 plots,
    ''' Block6 takes the two-step Backhoe then Landscaping route. Order 3 therefore finishes with
    ''' three sidewalk plots and one tree plot, adding four to BlockConstructionProgress.
    ''' </summary>
    Private Sub pb_Block_101_Click(sender As Object, e As EventArgs) Handles pb_Block_101.Click
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block6_ConstructionStage = 0 And Backhoe = True Then
                Block6_ConstructionStage += 1
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 1 And Landscaping = True Then
                Block6_ConstructionStage += 1
                ' This finishing picture comes from the Completed_Blocks folder, unlike every
                ' other finishing picture in this form.
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_101.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Block56 is the fifth order 4 plot. Together with Block52 to Block55, a full order 4
            ' adds five to BlockConstructionProgress, one per box.
            If Block56_ConstructionStage = 0 And Backhoe = True Then
                Block56_ConstructionStage += 1
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block56_ConstructionStage = 1 And Mixer = True Then
                Block56_ConstructionStage += 1
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block56_ConstructionStage = 2 And Level = True Then
                Block56_ConstructionStage += 1
                pb_Block_101.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_101.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

End Class

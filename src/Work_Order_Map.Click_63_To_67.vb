Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Handles tile 63. Which counter advances depends on the work order: order 3 uses Block30 (six
    ''' steps), order 4 uses Block33 (three steps) and order 5 uses Block6 (six steps). For any
    ''' other order, every branch is skipped, so the click changes nothing and plays no sound. The
    ''' trailing '30 matches the order 3 counter.
    ''' </summary>
    Private Sub pb_Block_63_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_63.Click '30
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Each ElseIf tests the stage together with the tool, so only the tool for the current
            ' stage can advance it. The right tool used too early or too late falls to Else.
            ' Example: at stage 0 with Tape_Measure selected, the stage moves to 1 and the tile
            ' shows grass. Clicking again with Tape_Measure at stage 1 needs Backhoe, so Try_again
            ' plays and the stage stays at 1.
            If Block30_ConstructionStage = 0 And Tape_Measure = True Then
                Block30_ConstructionStage += 1
                ' Image.FromFile resolves this relative path against the process's working
                ' directory and throws if the file is absent. By then the stage has already been
                ' incremented.
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                ' Background mode returns at once, so the form keeps responding while the sound
                ' plays.
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block30_ConstructionStage = 1 And Backhoe = True Then
                ' Stage 1 to 2 runs only after the tape measure step, so digging cannot happen on
                ' an unmeasured tile.
                Block30_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block30_ConstructionStage = 2 And Cement = True Then
                Block30_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block30_ConstructionStage = 3 And Level = True Then
                Block30_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block30_ConstructionStage = 4 And Landscaping = True Then
                Block30_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
            ElseIf Block30_ConstructionStage = 5 And PaintBrush = True Then
                ' This step is reached only after six correct clicks in order: Tape_Measure,
                ' Backhoe, Cement, Level, Landscaping, then PaintBrush. The stage ends at 6.
                Block30_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Building_Blocks/Sign_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
                ' The finished tile is added to shared progress before the completion check, so
                ' the check counts this tile.
                Global_Storage.BlockConstructionProgress += 1
                ' Disabling the tile stops further clicks. The stage then never passes its last
                ' value, and the tile can't be counted twice or give more Try_again sounds.
                pb_Block_63.Enabled = False
                ' Runs after both the progress count and Enabled are updated, so completion is
                ' judged with this tile already finished and locked.
                WorkOrderCompletedCheck()
            Else
                ' Any mismatch of stage and tool ends here. No counter or image changes; only the
                ' retry sound plays.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Order 4 reuses this picture box for Block33, a three-step sequence: Backhoe,
            ' DumpTruck, then Level, ending on the desert image.
            If Block33_ConstructionStage = 0 And Backhoe = True Then
                Block33_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 1 And DumpTruck = True Then
                Block33_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block33_ConstructionStage = 2 And Level = True Then
                Block33_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' The third correct click finishes Block33, leaving its stage at 3.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_63.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 drives Block6 through six tools: Tape_Measure, Cement, Level, Multi_Meter,
            ' PaintBrush, then Landscaping. This differs from the order 3 path on the same tile,
            ' which uses Backhoe and ends with PaintBrush.
            If Block6_ConstructionStage = 0 And Tape_Measure = True Then
                Block6_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 1 And Cement = True Then
                Block6_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 2 And Level = True Then
                Block6_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 3 And Multi_Meter = True Then
                Block6_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 4 And PaintBrush = True Then
                Block6_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 5 And Landscaping = True Then
                Block6_ConstructionStage += 1
                pb_Block_63.BackgroundImage = Image.FromFile("Images/Building_Blocks/Windmill_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' The sixth correct click on Block6 counts the tile and locks it, the same
                ' completion steps as the other orders.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_63.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles tile 64 only in work order 4, using Block34 with Backhoe, DumpTruck, then Level. In
    ''' every other order, the click is ignored without a sound.
    ''' </summary>
    Private Sub pb_Block_64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_64.Click '34
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block34_ConstructionStage = 0 And Backhoe = True Then
                Block34_ConstructionStage += 1
                pb_Block_64.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 1 And DumpTruck = True Then
                Block34_ConstructionStage += 1
                pb_Block_64.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block34_ConstructionStage = 2 And Level = True Then
                Block34_ConstructionStage += 1
                pb_Block_64.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Progress rises only on the third step. The two earlier steps change the picture
                ' but add nothing to the order's count.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_64.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' Reached for any wrong tool in order 4, including a correct tool chosen out of
                ' sequence, such as Level at stage 0.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 65 follows the same order 4 sequence as tile 64 but keeps its own counter, Block35.
    ''' Finishing one tile has no effect on the other.
    ''' </summary>
    Private Sub pb_Block_65_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_65.Click '35
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block35_ConstructionStage = 0 And Backhoe = True Then
                Block35_ConstructionStage += 1
                pb_Block_65.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 1 And DumpTruck = True Then
                Block35_ConstructionStage += 1
                pb_Block_65.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block35_ConstructionStage = 2 And Level = True Then
                Block35_ConstructionStage += 1
                pb_Block_65.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' Each finished tile adds one to the shared count. Completing tiles 64 and 65 adds
                ' two in total.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_65.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 66 serves four orders: Block31 in order 3 (Tape_Measure, Cement, Level, Landscaping,
    ''' PaintBrush), Block36 in order 4 (three steps), Block27 in order 5 (Tractor, then
    ''' Landscaping) and Block11 in order 6 (Backhoe, then Landscaping). Any other order makes the
    ''' click do nothing.
    ''' </summary>
    Private Sub pb_Block_66_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_66.Click '31
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block31_ConstructionStage = 0 And Tape_Measure = True Then
                Block31_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block31_ConstructionStage = 1 And Cement = True Then
                Block31_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block31_ConstructionStage = 2 And Level = True Then
                Block31_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block31_ConstructionStage = 3 And Landscaping = True Then
                Block31_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
            ElseIf Block31_ConstructionStage = 4 And PaintBrush = True Then
                Block31_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Building_Blocks/Tent_1_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
                ' Block31 finishes after five steps, so its stage ends at 5 rather than the 6 used
                ' by Block30 on tile 63.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_66.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block36_ConstructionStage = 0 And Backhoe = True Then
                Block36_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 1 And DumpTruck = True Then
                Block36_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block36_ConstructionStage = 2 And Level = True Then
                Block36_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' The same three-step completion as tiles 64 and 65. It uses Block36, so tile 66's
                ' order 3 counter is untouched.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_66.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 needs only two correct clicks here: Tractor at stage 0, then Landscaping at
            ' stage 1.
            If Block27_ConstructionStage = 0 And Tractor = True Then
                Block27_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block27_ConstructionStage = 1 And Landscaping = True Then
                Block27_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_2_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' The second click finishes Block27. Stage 1 is the only intermediate state,
                ' showing the grasslands image.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_66.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Order 6 uses Block11, also a two-step path: Backhoe first, then Landscaping, ending
            ' on the forest image.
            If Block11_ConstructionStage = 0 And Backhoe = True Then
                Block11_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block11_ConstructionStage = 1 And Landscaping = True Then
                Block11_ConstructionStage += 1
                pb_Block_66.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' After two correct clicks, Block11 is counted and the tile is locked.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_66.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 67 serves order 3 (Block8), order 4 (Block37) and order 6 (Block26). In order 5 and all
    ''' others, the click is ignored silently.
    ''' </summary>
    Private Sub pb_Block_67_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_67.Click '8
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Block8 takes Backhoe, then Mixer, then Level, ending on the sidewalk image. Cement
            ' does not advance this tile.
            If Block8_ConstructionStage = 0 And Backhoe = True Then
                Block8_ConstructionStage += 1
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block8_ConstructionStage = 1 And Mixer = True Then
                Block8_ConstructionStage += 1
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block8_ConstructionStage = 2 And Level = True Then
                Block8_ConstructionStage += 1
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' The third step completes Block8. Progress rises once and the tile is disabled
                ' before the completion check.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_67.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Order 4 gives this tile the same Backhoe, DumpTruck, Level sequence as tiles 63
            ' through 66, tracked in Block37.
            If Block37_ConstructionStage = 0 And Backhoe = True Then
                Block37_ConstructionStage += 1
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block37_ConstructionStage = 1 And DumpTruck = True Then
                Block37_ConstructionStage += 1
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block37_ConstructionStage = 2 And Level = True Then
                Block37_ConstructionStage += 1
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' With tiles 63 to 67 each finished once in order 4, the progress count rises by
                ' five.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_67.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block26 repeats Block8's steps but is a separate counter. A stage reached on Block8
            ' in order 3 does not count toward this order 6 path.
            If Block26_ConstructionStage = 0 And Backhoe = True Then
                Block26_ConstructionStage += 1
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block26_ConstructionStage = 1 And Mixer = True Then
                Block26_ConstructionStage += 1
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block26_ConstructionStage = 2 And Level = True Then
                Block26_ConstructionStage += 1
                pb_Block_67.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_67.Enabled = False
                ' The third correct click finishes Block26 and triggers the completion check with
                ' the updated count.
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
End Class

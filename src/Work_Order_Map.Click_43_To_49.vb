Partial Public Class Work_Order_Map

    ''' <summary>
    ''' pb_Block_43 takes part in work orders 2, 4 and 5, with a separate counter and tool sequence
    ''' for each. For any other order number a click does nothing, not even the try-again sound.
    ''' </summary>
    Private Sub pb_Block_43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_43.Click
        ' WorkOrderNumber is read on every click. If it changes while the form is open, later
        ' clicks follow the new order's branch and counter, and the old counter keeps its value.
        If Global_Storage.WorkOrderNumber = 2 Then
            ' The ElseIf chain is keyed on the stage first, so one click moves at most one step.
            ' For example, at stage 0 with both Backhoe and Cement True, only this branch runs and
            ' the counter becomes 1. A matching stage with the wrong tool falls through to Else.
            If Block2_ConstructionStage = 0 And Backhoe = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                ' Image.FromFile resolves the relative path against the process's current
                ' directory and throws if the file is absent. The loaded file stays locked for as
                ' long as the Image lives.
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once, and a new Play call stops any sound still
                ' playing, so rapid clicks cut each other's sounds short.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 1 And Cement = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 2 And Level = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block2_ConstructionStage = 3 And Tractor = True Then
                Block2_ConstructionStage = Block2_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_8_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                ' Progress rises only on a plot's final step, so it grows once per finished plot.
                ' Completing both order 2 plots adds 2 in total.
                Global_Storage.BlockConstructionProgress += 1
                ' Disabling stops further Click events. Without it, a click at stage 4 would match
                ' no branch and play the try-again sound.
                pb_Block_43.Enabled = False
                ' Called last, after the count and the lock, so it runs with this plot already
                ' counted.
                WorkOrderCompletedCheck()
            Else
                ' Reached both for a wrong tool and for a stage that has no branch. The counter,
                ' the image and the progress are all left unchanged.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Order 4 uses one three-step sequence for all seven plots. Backhoe takes stage 0 to
            ' 1, DumpTruck takes 1 to 2, and Level takes 2 to 3 and finishes the plot.
            If Block13_ConstructionStage = 0 And Backhoe = True Then
                Block13_ConstructionStage = Block13_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block13_ConstructionStage = 1 And DumpTruck = True Then
                Block13_ConstructionStage = Block13_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block13_ConstructionStage = 2 And Level = True Then
                Block13_ConstructionStage = Block13_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_43.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 is the longest sequence on this plot. Six accepted clicks, in the order
            ' Tape_Measure, Cement, Level, Multi_Meter, PaintBrush, Landscaping, take the counter
            ' from 0 to 6, and only the sixth counts toward progress.
            If Block5_ConstructionStage = 0 And Tape_Measure = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 1 And Cement = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 2 And Level = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 3 And Multi_Meter = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 4 And PaintBrush = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 5 And Landscaping = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Building_Blocks/Windmill_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_43.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_44 follows the same pattern as pb_Block_43 for orders 2 and 4, with its own
    ''' counters and a different finished parking picture in order 2. It has no order 5 branch, so
    ''' clicks there are ignored.
    ''' </summary>
    Private Sub pb_Block_44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_44.Click
        If Global_Storage.WorkOrderNumber = 2 Then
            ' Uses Block3_ConstructionStage, which pb_Block_47 also advances under order 5. Under
            ' order 2 this is the only handler that touches it.
            If Block3_ConstructionStage = 0 And Backhoe = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 1 And Cement = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 2 And Level = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 3 And Tractor = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                ' The stage images before this step are the same as on pb_Block_43. Only the
                ' finished picture differs between the two order 2 plots.
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_44.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block14_ConstructionStage = 0 And Backhoe = True Then
                Block14_ConstructionStage = Block14_ConstructionStage + 1
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block14_ConstructionStage = 1 And DumpTruck = True Then
                Block14_ConstructionStage = Block14_ConstructionStage + 1
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block14_ConstructionStage = 2 And Level = True Then
                Block14_ConstructionStage = Block14_ConstructionStage + 1
                pb_Block_44.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_44.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_45 responds only in work order 4. In every other order its clicks are silently
    ''' ignored.
    ''' </summary>
    Private Sub pb_Block_45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_45.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block15_ConstructionStage = 0 And Backhoe = True Then
                Block15_ConstructionStage = Block15_ConstructionStage + 1
                pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block15_ConstructionStage = 1 And DumpTruck = True Then
                Block15_ConstructionStage = Block15_ConstructionStage + 1
                pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block15_ConstructionStage = 2 And Level = True Then
                Block15_ConstructionStage = Block15_ConstructionStage + 1
                pb_Block_45.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_45.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_46 is the only plot with an order 1 branch, a two-step sequence. Backhoe takes
    ''' Block1 from 0 to 1, then Landscaping takes it to 2 and finishes the plot.
    ''' </summary>
    Private Sub pb_Block_46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_46.Click
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block1_ConstructionStage = 0 And Backhoe = True Then
                Block1_ConstructionStage = Block1_ConstructionStage + 1
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block1_ConstructionStage = 1 And Landscaping = True Then
                Block1_ConstructionStage = Block1_ConstructionStage + 1
                ' The finished picture comes from the Completed_Blocks folder, while the order 4
                ' branch below stops at a Blocks image.
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_46.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block16_ConstructionStage = 0 And Backhoe = True Then
                Block16_ConstructionStage = Block16_ConstructionStage + 1
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block16_ConstructionStage = 1 And DumpTruck = True Then
                Block16_ConstructionStage = Block16_ConstructionStage + 1
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block16_ConstructionStage = 2 And Level = True Then
                Block16_ConstructionStage = Block16_ConstructionStage + 1
                pb_Block_46.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_46.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_47 serves order 4 with its own counter and order 5 with Block3_ConstructionStage.
    ''' </summary>
    Private Sub pb_Block_47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_47.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block17_ConstructionStage = 0 And Backhoe = True Then
                Block17_ConstructionStage = Block17_ConstructionStage + 1
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block17_ConstructionStage = 1 And DumpTruck = True Then
                Block17_ConstructionStage = Block17_ConstructionStage + 1
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block17_ConstructionStage = 2 And Level = True Then
                Block17_ConstructionStage = Block17_ConstructionStage + 1
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_47.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Reads the same Block3_ConstructionStage as pb_Block_44's order 2 branch, so the step
            ' expected here follows that counter's current value. At 0 it wants Tape_Measure; at 3
            ' it wants Multi_Meter.
            If Block3_ConstructionStage = 0 And Tape_Measure = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 1 And Cement = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 2 And Level = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 3 And Multi_Meter = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 4 And PaintBrush = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block3_ConstructionStage = 5 And Landscaping = True Then
                Block3_ConstructionStage = Block3_ConstructionStage + 1
                ' The farm picture is what sets this order 5 plot apart from pb_Block_43, whose
                ' sixth step ends on the windmill picture after the same five earlier images.
                pb_Block_47.BackgroundImage = Image.FromFile("Images/Building_Blocks/Farm_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_47.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_48 acts only in order 4, using the same three-step sequence with its own counter,
    ''' Block18_ConstructionStage.
    ''' </summary>
    Private Sub pb_Block_48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_48.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block18_ConstructionStage = 0 And Backhoe = True Then
                Block18_ConstructionStage = Block18_ConstructionStage + 1
                pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block18_ConstructionStage = 1 And DumpTruck = True Then
                Block18_ConstructionStage = Block18_ConstructionStage + 1
                pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block18_ConstructionStage = 2 And Level = True Then
                Block18_ConstructionStage = Block18_ConstructionStage + 1
                pb_Block_48.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_48.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' pb_Block_49 repeats the order 4 pattern with Block19_ConstructionStage. Finishing all seven
    ''' order 4 plots, pb_Block_43 to pb_Block_49, raises BlockConstructionProgress by 7.
    ''' </summary>
    Private Sub pb_Block_49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_49.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block19_ConstructionStage = 0 And Backhoe = True Then
                Block19_ConstructionStage = Block19_ConstructionStage + 1
                pb_Block_49.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block19_ConstructionStage = 1 And DumpTruck = True Then
                Block19_ConstructionStage = Block19_ConstructionStage + 1
                pb_Block_49.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block19_ConstructionStage = 2 And Level = True Then
                Block19_ConstructionStage = Block19_ConstructionStage + 1
                pb_Block_49.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' As in every handler, the increment, the disable and the completion check happen
                ' together in this final branch and nowhere else, so an unfinished plot never
                ' changes the progress count.
                Global_Storage.BlockConstructionProgress += 1
                pb_Block_49.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

End Class

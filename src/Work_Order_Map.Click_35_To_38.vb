Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Reacts only when work order 4 is active; under any other work order a click does nothing at
    ''' all, not even the retry sound.
    ''' </summary>
    Private Sub pb_Block_35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_35.Click
        '---------------------Start of Work-Order-------------------------------- 
        If Global_Storage.WorkOrderNumber = 4 Then

            ' The ElseIf chain lets one click advance a lot by at most one stage, because only the
            ' branch for the current stage can match; with the stage at 0 and DumpTruck selected,
            ' no branch matches, Try_again plays and the stage stays 0.
            If Block5_ConstructionStage = 0 And Backhoe = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                ' The path is relative, so it resolves against the process's current directory,
                ' and Image.FromFile throws if the file cannot be found there.
                Me.pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once so the click handler does not wait, and starting
                ' a new sound stops any sound still playing from an earlier click.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 1 And DumpTruck = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                Me.pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block5_ConstructionStage = 2 And Level = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                Me.pb_Block_35.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                ' The shared progress count is raised before the completion check runs, so the
                ' check already sees this lot as finished.
                Global_Storage.BlockConstructionProgress += 1
                ' A disabled control raises no Click events, so this final branch runs only once
                ' per lot and the progress count cannot be raised twice for it.
                Me.pb_Block_35.Enabled = False
                ' Runs only on the last stage, so the check happens once for each lot finished and
                ' never on intermediate clicks.
                Call WorkOrderCompletedCheck()
            Else
                ' Reached for a wrong tool or for no tool at all; the stage counter and the
                ' picture stay as they were.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' One lot serves three work orders, each with its own tool sequence and counter; work orders
    ''' other than 4, 5 and 6 leave clicks silent.
    ''' </summary>
    Private Sub pb_Block_36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_36.Click
        If Global_Storage.WorkOrderNumber = 4 Then


            ' Same three-stage sequence as pb_Block_35, kept in Block6_ConstructionStage.
            If Block6_ConstructionStage = 0 And Backhoe = True Then
                Block6_ConstructionStage = Block6_ConstructionStage + 1
                Me.pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 1 And DumpTruck = True Then
                Block6_ConstructionStage = Block6_ConstructionStage + 1
                Me.pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block6_ConstructionStage = 2 And Level = True Then
                Block6_ConstructionStage = Block6_ConstructionStage + 1
                Me.pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_36.Enabled = False
                Call WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Work order 5 uses a two-stage sequence on this lot: Tractor, then Landscaping.
            If Block23_ConstructionStage = 0 And Tractor = True Then
                Block23_ConstructionStage = Block23_ConstructionStage + 1
                Me.pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
            ElseIf Block23_ConstructionStage = 1 And Landscaping = True Then
                Block23_ConstructionStage = Block23_ConstructionStage + 1
                Me.pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_2_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' As in the other final branches, the progress is counted before the lot is
                ' disabled and the completion check runs.
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_36.Enabled = False
                Call WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Block7_ConstructionStage is also advanced by pb_Block_37 in work order 4, so this
            ' two-stage sequence (Backhoe, then Landscaping) runs from the value that counter
            ' holds.
            If Block7_ConstructionStage = 0 And Backhoe = True Then
                Block7_ConstructionStage = Block7_ConstructionStage + 1
                Me.pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 1 And Landscaping = True Then
                Block7_ConstructionStage = Block7_ConstructionStage + 1
                Me.pb_Block_36.BackgroundImage = Image.FromFile("Images/Blocks/Forest_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_36.Enabled = False
                Call WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles work orders 4, 5 and 6 with sequences of three, six and nine stages; a click under
    ''' any other order is ignored.
    ''' </summary>
    Private Sub pb_Block_37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_37.Click
        If Global_Storage.WorkOrderNumber = 4 Then
            ' Work order 4 drives this lot with Block7_ConstructionStage, the counter that
            ' pb_Block_36 also uses in work order 6.
            If Block7_ConstructionStage = 0 And Backhoe = True Then
                Block7_ConstructionStage = Block7_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 1 And DumpTruck = True Then
                Block7_ConstructionStage = Block7_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 2 And Level = True Then
                Block7_ConstructionStage = Block7_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_37.Enabled = False
                Call WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Work order 5 runs six stages in a fixed order: Tape_Measure, Cement, Level,
            ' Multi_Meter, PaintBrush, Landscaping; stage 3 with Cement selected, for example,
            ' falls to Try_again.
            If Block4_ConstructionStage = 0 And Tape_Measure = True Then
                Block4_ConstructionStage = Block4_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block4_ConstructionStage = 1 And Cement = True Then
                Block4_ConstructionStage = Block4_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block4_ConstructionStage = 2 And Level = True Then
                Block4_ConstructionStage = Block4_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block4_ConstructionStage = 3 And Multi_Meter = True Then
                Block4_ConstructionStage = Block4_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block4_ConstructionStage = 4 And PaintBrush = True Then
                Block4_ConstructionStage = Block4_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block4_ConstructionStage = 5 And Landscaping = True Then
                Block4_ConstructionStage = Block4_ConstructionStage + 1
                ' The finished picture comes from the Building_Blocks folder, while every
                ' intermediate picture comes from Blocks.
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Building_Blocks/Windmill_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_37.Enabled = False
                Call WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Work order 6 runs nine stages: Backhoe, Mixer, Level, Forklift, Tape_Measure,
            ' Multi_Meter, Crane, PaintBrush, Landscaping; finishing the lot takes nine correct
            ' clicks, one at a time, in exactly that order.
            If Block32_ConstructionStage = 0 And Backhoe = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 1 And Mixer = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 2 And Level = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 3 And Forklift = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Forklift, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 4 And Tape_Measure = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                ' This intermediate picture is loaded from the Parking_Lot folder, so that folder
                ' must be present next to Blocks.
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 5 And Multi_Meter = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Multi_Meter, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 6 And Crane = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Crane, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 7 And PaintBrush = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 8 And Landscaping = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                Me.pb_Block_37.BackgroundImage = Image.FromFile("Images/Building_Blocks/Inn_Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                ' Only the ninth correct click, with the stage at 8, counts the lot as finished
                ' and locks it.
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_37.Enabled = False
                Call WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Handles work orders 3, 4 and 6; work order 5 and any other value leave a click without
    ''' effect.
    ''' </summary>
    Private Sub pb_Block_38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_38.Click
        '--------------Start of Work-Order----------------
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Work order 3 runs five stages: Tape_Measure, Cement, Level, PaintBrush, Landscaping,
            ' ending with a picture from Building_Blocks.
            If Block29_ConstructionStage = 0 And Tape_Measure = True Then
                Block29_ConstructionStage = Block29_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, AudioPlayMode.Background)
            ElseIf Block29_ConstructionStage = 1 And Cement = True Then
                Block29_ConstructionStage = Block29_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block29_ConstructionStage = 2 And Level = True Then
                Block29_ConstructionStage = Block29_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block29_ConstructionStage = 3 And PaintBrush = True Then
                Block29_ConstructionStage = Block29_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Grain_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
            ElseIf Block29_ConstructionStage = 4 And Landscaping = True Then
                Block29_ConstructionStage = Block29_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Building_Blocks/Statue_1_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_38.Enabled = False
                Call WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Work order 4 uses the same Backhoe, DumpTruck, Level sequence as pb_Block_35 and
            ' pb_Block_36, tracked in Block8_ConstructionStage.
            If Block8_ConstructionStage = 0 And Backhoe = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block8_ConstructionStage = 1 And DumpTruck = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block8_ConstructionStage = 2 And Level = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                Me.pb_Block_38.Enabled = False
                Call WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Shares Block23_ConstructionStage with pb_Block_36's work order 5 branch, so this
            ' three-stage sequence (Backhoe, Mixer, Level) reads and changes the same counter.
            If Block23_ConstructionStage = 0 And Backhoe = True Then
                Block23_ConstructionStage = Block23_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block23_ConstructionStage = 1 And Mixer = True Then
                Block23_ConstructionStage = Block23_ConstructionStage + 1
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, AudioPlayMode.Background)
            ElseIf Block23_ConstructionStage = 2 And Level = True Then
                Block23_ConstructionStage = Block23_ConstructionStage + 1
                ' Unlike the other three-stage lots, which end on Desert_Block, this lot's final
                ' picture is Sidewalk_Block.
                Me.pb_Block_38.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress += 1
                ' Disabling the control locks this lot against further clicks in every work order,
                ' not only the current one.
                Me.pb_Block_38.Enabled = False
                Call WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

End Class

Partial Public Class Work_Order_Map

    ''' <summary>
    ''' The handler first branches on WorkOrderNumber to choose the step sequence and counter for
    ''' this tile. It then runs an If/ElseIf chain in which each branch needs the exact stage and
    ''' the matching tool flag. Stages are compared with =, so at most one branch can match. Any
    ''' other click reaches Else, which plays Try_again and changes no state. Work order 1, or any
    ''' number not listed here, matches no outer branch, so the click does nothing at all.
    ''' </summary>
    Private Sub pb_Block_72_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_72.Click
        ' The order 2 route has four steps: Backhoe, Cement, Level, Tractor, counted in
        ' Block7_ConstructionStage. Example: at stage 0 with Cement selected, the first test fails
        ' because Backhoe is False. The second test fails because it needs stage 1. The click
        ' falls to Else, plays Try_again, and the stage stays at 0.
        If Global_Storage.WorkOrderNumber = 2 Then
            ' VB's And evaluates both operands. With plain Boolean fields that causes no side
            ' effects; it simply requires both the stage and the tool to be right.
            If Block7_ConstructionStage = 0 And Backhoe = True Then
                ' The counter is incremented before the picture loads. If the load throws, the
                ' step is still counted, but the old image stays on the tile.
                Block7_ConstructionStage = Block7_ConstructionStage + 1
                ' Image.FromFile resolves this relative path against the process's current working
                ' directory, so the Images folder must be reachable from there. A missing or
                ' unreadable file throws an exception out of the Click handler.
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                ' Background mode returns at once instead of waiting for the sound to finish, so
                ' the form stays responsive while it plays.
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, audioplaymode.Background)
            ElseIf Block7_ConstructionStage = 1 And Cement = True Then
                Block7_ConstructionStage = Block7_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 2 And Level = True Then
                Block7_ConstructionStage = Block7_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block7_ConstructionStage = 3 And Tractor = True Then
                Block7_ConstructionStage = Block7_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_7_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                ' Progress is incremented before WorkOrderCompletedCheck is called, so the check
                ' already counts this tile as finished.
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                ' A disabled PictureBox raises no Click. Later clicks on a finished tile therefore
                ' never reach the Else branch and its retry sound.
                pb_Block_72.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' The order 3 route on this tile takes six steps, counted in
            ' Block32_ConstructionStage: Tape_Measure, Backhoe, Cement, Level, Landscaping,
            ' PaintBrush. It is the longest sequence among these tiles. Example: after
            ' Tape_Measure and Backhoe the counter is 2, so only Cement advances it next.
            If Block32_ConstructionStage = 0 And Tape_Measure = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Grass_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Tape_Measure, audioplaymode.Background)
            ElseIf Block32_ConstructionStage = 1 And Backhoe = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 2 And Cement = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 3 And Level = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block32_ConstructionStage = 4 And Landscaping = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, audioplaymode.Background)
            ElseIf Block32_ConstructionStage = 5 And PaintBrush = True Then
                Block32_ConstructionStage = Block32_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Building_Blocks/Well_Grass_Block.png")
                My.Computer.Audio.Play(My.Resources.Painting, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_72.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' The order 4 route has three steps: Backhoe, DumpTruck, Level, ending on the Desert
            ' picture. Tiles 73, 74 and 75 follow the same sequence in order 4, each with its own
            ' counter.
            If Block42_ConstructionStage = 0 And Backhoe = True Then
                Block42_ConstructionStage = Block42_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block42_ConstructionStage = 1 And DumpTruck = True Then
                Block42_ConstructionStage = Block42_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block42_ConstructionStage = 2 And Level = True Then
                Block42_ConstructionStage = Block42_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_72.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' The order 5 route has two steps, Tractor then Landscaping, counted in
            ' Block28_ConstructionStage.
            If Block28_ConstructionStage = 0 And Tractor = True Then
                Block28_ConstructionStage = Block28_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, audioplaymode.Background)
            ElseIf Block28_ConstructionStage = 1 And Landscaping = True Then
                Block28_ConstructionStage = Block28_ConstructionStage + 1
                pb_Block_72.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_2_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, audioplaymode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_72.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 73 has routes only for work orders 2, 3 and 4. In orders 1 and 5 a click matches no
    ''' outer branch and has no effect, not even the retry sound.
    ''' </summary>
    Private Sub pb_Block_73_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_73.Click
        ' The four-step order 2 route is the same as tile 72's, but it is counted in
        ' Block8_ConstructionStage and ends on a different parking picture.
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block8_ConstructionStage = 0 And Backhoe = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, audioplaymode.Background)
            ElseIf Block8_ConstructionStage = 1 And Cement = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block8_ConstructionStage = 2 And Level = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block8_ConstructionStage = 3 And Tractor = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_73.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' The order 3 route is only two steps, Backhoe then Landscaping, counted in
            ' Block4_ConstructionStage. It goes straight to a finished tree picture instead of
            ' passing through the clay and desert stages.
            If Block4_ConstructionStage = 0 And Backhoe = True Then
                Block4_ConstructionStage = Block4_ConstructionStage + 1
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, audioplaymode.Background)
            ElseIf Block4_ConstructionStage = 1 And Landscaping = True Then
                Block4_ConstructionStage = Block4_ConstructionStage + 1
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, audioplaymode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_73.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' The order 4 route uses its own counter, Block43_ConstructionStage, so progress here
            ' is independent of tiles 72, 74 and 75 in the same order.
            If Block43_ConstructionStage = 0 And Backhoe = True Then
                Block43_ConstructionStage = Block43_ConstructionStage + 1
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block43_ConstructionStage = 1 And DumpTruck = True Then
                Block43_ConstructionStage = Block43_ConstructionStage + 1
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block43_ConstructionStage = 2 And Level = True Then
                Block43_ConstructionStage = Block43_ConstructionStage + 1
                pb_Block_73.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_73.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 74 responds only in work orders 2 and 4. In any other order a click leaves the tile and
    ''' all counters unchanged and plays nothing.
    ''' </summary>
    Private Sub pb_Block_74_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_74.Click
        If Global_Storage.WorkOrderNumber = 2 Then
            ' The order 2 route is counted in Block9_ConstructionStage and uses the Backhoe,
            ' Cement, Level, Tractor sequence shared by tiles 72, 73 and 75.
            If Block9_ConstructionStage = 0 And Backhoe = True Then
                Block9_ConstructionStage = Block9_ConstructionStage + 1
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, audioplaymode.Background)
            ElseIf Block9_ConstructionStage = 1 And Cement = True Then
                Block9_ConstructionStage = Block9_ConstructionStage + 1
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block9_ConstructionStage = 2 And Level = True Then
                Block9_ConstructionStage = Block9_ConstructionStage + 1
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block9_ConstructionStage = 3 And Tractor = True Then
                Block9_ConstructionStage = Block9_ConstructionStage + 1
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_74.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' The order 4 route uses Block44_ConstructionStage. Example: Backhoe moves it 0 to 1,
            ' DumpTruck 1 to 2, and Level 2 to 3, which also counts the tile.
            If Block44_ConstructionStage = 0 And Backhoe = True Then
                Block44_ConstructionStage = Block44_ConstructionStage + 1
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block44_ConstructionStage = 1 And DumpTruck = True Then
                Block44_ConstructionStage = Block44_ConstructionStage + 1
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block44_ConstructionStage = 2 And Level = True Then
                Block44_ConstructionStage = Block44_ConstructionStage + 1
                pb_Block_74.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_74.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 75 follows the same layout as tile 74: routes only in orders 2 and 4, counted in
    ''' Block10_ConstructionStage and Block45_ConstructionStage.
    ''' </summary>
    Private Sub pb_Block_75_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_75.Click
        If Global_Storage.WorkOrderNumber = 2 Then
            ' For the order 2 route, a wrong tool at any stage leaves Block10_ConstructionStage
            ' unchanged, so the player can retry the same step as many times as needed.
            If Block10_ConstructionStage = 0 And Backhoe = True Then
                Block10_ConstructionStage = Block10_ConstructionStage + 1
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, audioplaymode.Background)
            ElseIf Block10_ConstructionStage = 1 And Cement = True Then
                Block10_ConstructionStage = Block10_ConstructionStage + 1
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Cement, AudioPlayMode.Background)
            ElseIf Block10_ConstructionStage = 2 And Level = True Then
                Block10_ConstructionStage = Block10_ConstructionStage + 1
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
            ElseIf Block10_ConstructionStage = 3 And Tractor = True Then
                Block10_ConstructionStage = Block10_ConstructionStage + 1
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Parking_Lot/Parking_1_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_75.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' The order 4 route with Block45_ConstructionStage follows the same three-step
            ' Backhoe, DumpTruck, Level sequence as the other order 4 tiles.
            If Block45_ConstructionStage = 0 And Backhoe = True Then
                Block45_ConstructionStage = Block45_ConstructionStage + 1
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
            ElseIf Block45_ConstructionStage = 1 And DumpTruck = True Then
                Block45_ConstructionStage = Block45_ConstructionStage + 1
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.DumpTruck, AudioPlayMode.Background)
            ElseIf Block45_ConstructionStage = 2 And Level = True Then
                Block45_ConstructionStage = Block45_ConstructionStage + 1
                pb_Block_75.BackgroundImage = Image.FromFile("Images/Blocks/Desert_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_75.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tile 76 is the only tile here with a route in work order 1. It also serves orders 3 and 5,
    ''' while orders 2 and 4 leave it unresponsive.
    ''' </summary>
    Private Sub pb_Block_76_Click(sender As System.Object, e As System.EventArgs) Handles pb_Block_76.Click
        ' The order 1 route has two steps, Backhoe then Landscaping, counted in
        ' Block5_ConstructionStage, and ends on the finished tree picture.
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block5_ConstructionStage = 0 And Backhoe = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, audioplaymode.Background)
            ElseIf Block5_ConstructionStage = 1 And Landscaping = True Then
                Block5_ConstructionStage = Block5_ConstructionStage + 1
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Completed_Blocks/Grass_Tree_Block.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, audioplaymode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_76.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' The order 3 route, counted in Block11_ConstructionStage, is Backhoe, Mixer, Level.
            ' It is the only route in these handlers that needs the Mixer tool, and it ends on the
            ' sidewalk picture.
            If Block11_ConstructionStage = 0 And Backhoe = True Then
                Block11_ConstructionStage = Block11_ConstructionStage + 1
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Clay_2_Block.png")
                My.Computer.Audio.Play(My.Resources.Backhoe_Idle, audioplaymode.Background)
            ElseIf Block11_ConstructionStage = 1 And Mixer = True Then
                Block11_ConstructionStage = Block11_ConstructionStage + 1
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Clay_Block.png")
                My.Computer.Audio.Play(My.Resources.Mixer, audioplaymode.Background)
            ElseIf Block11_ConstructionStage = 2 And Level = True Then
                Block11_ConstructionStage = Block11_ConstructionStage + 1
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Sidewalk_Block.png")
                My.Computer.Audio.Play(My.Resources.Level, AudioPlayMode.Background)
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_76.Enabled = False
                WorkOrderCompletedCheck()
            Else
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' The order 5 route has two steps, Tractor then Landscaping, like tile 72's order 5
            ' route but ending on a different path picture.
            If Block8_ConstructionStage = 0 And Tractor = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Grasslands_Block.png")
                My.Computer.Audio.Play(My.Resources.Tractor_Idle, audioplaymode.Background)
            ElseIf Block8_ConstructionStage = 1 And Landscaping = True Then
                Block8_ConstructionStage = Block8_ConstructionStage + 1
                pb_Block_76.BackgroundImage = Image.FromFile("Images/Blocks/Dirt_Grass_Path_BLock.png")
                My.Computer.Audio.Play(My.Resources.Landscaping, audioplaymode.Background)
                ' As in every final step, progress is incremented before the completion check so
                ' the new total is visible to it.
                Global_Storage.BlockConstructionProgress = Global_Storage.BlockConstructionProgress + 1
                pb_Block_76.Enabled = False
                WorkOrderCompletedCheck()
            Else
                ' Any tool that does not match the current stage only plays the retry sound; the
                ' counter and picture stay unchanged.
                My.Computer.Audio.Play(My.Resources.Try_again, AudioPlayMode.Background)
            End If
        End If
    End Sub
End Class

Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Shows on tile 64 the tool needed next, and only while work order 4 is active. The tile
    ''' follows Block34_ConstructionStage through three stages: backhoe, dump truck, level. The
    ''' handler reads shared state and writes only this tile's BackgroundImage, so the image comes
    ''' from the stage value at the moment the pointer enters.
    ''' </summary>
    Private Sub pb_Block_64_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_64.MouseEnter
        ' Any other work order number, including zero, skips the whole body and leaves the tile's
        ' current background as it is.
        If Global_Storage.WorkOrderNumber = 4 Then
            ' Stages are tested in ascending order and at most one branch matches. A stage of 3 or
            ' more, or a negative stage, matches none, so the tile keeps whatever image it already
            ' had instead of being cleared. For example, stage 1 picks the dump truck image.
            If Block34_ConstructionStage = 0 Then
                ' The path is relative, so Image.FromFile resolves it against the process's
                ' current directory, not the folder of the executable. If the file is not found
                ' there, it throws FileNotFoundException out of this event handler. A new Image
                ' object is loaded on every entry, even when the stage has not changed.
                Me.pb_Block_64.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block34_ConstructionStage = 1 Then
                Me.pb_Block_64.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block34_ConstructionStage = 2 Then
                Me.pb_Block_64.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 65 uses the same three-stage dig, haul and level sequence as tile 64, keyed here to
    ''' Block35_ConstructionStage and again only under work order 4.
    ''' </summary>
    Private Sub pb_Block_65_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_65.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            ' For example, stage 2 selects the level image; stages outside 0 to 2 leave the tile
            ' unchanged.
            If Block35_ConstructionStage = 0 Then
                Me.pb_Block_65.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block35_ConstructionStage = 1 Then
                Me.pb_Block_65.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block35_ConstructionStage = 2 Then
                Me.pb_Block_65.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 66 serves four work orders, and each maps it to a different stage field: order 3 reads
    ''' Block31, order 4 reads Block36, order 5 reads Block27 and order 6 reads Block11. To change
    ''' which block this tile stands for under one order, edit only that order's branch.
    ''' </summary>
    Private Sub pb_Block_66_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_66.MouseEnter
        ' The work order is checked once per entry, so only one stage field is read. Orders 1 and
        ' 2 fall through every branch and leave the tile unchanged.
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Order 3 runs a five-step sequence that starts with measuring rather than digging: 0
            ' tape measure, 1 cement, 2 level, 3 landscaping, 4 paint brush. At stage 5 or above
            ' no image is loaded.
            If Block31_ConstructionStage = 0 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
            ElseIf Block31_ConstructionStage = 1 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block31_ConstructionStage = 2 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block31_ConstructionStage = 3 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            ElseIf Block31_ConstructionStage = 4 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Under order 4 the tile follows the standard dig, haul and level sequence on Block36.
            If Block36_ConstructionStage = 0 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block36_ConstructionStage = 1 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block36_ConstructionStage = 2 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 uses a two-step sequence, tractor then landscaping. Any stage above 1 leaves
            ' the image unchanged.
            If Block27_ConstructionStage = 0 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            ElseIf Block27_ConstructionStage = 1 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Order 6 uses the same two-step pattern but starts with the backhoe instead of the
            ' tractor. Block11_ConstructionStage is also read by tile 76 under order 3 and by tile
            ' 80 under order 5, so one stage value drives hints on several tiles, each under its
            ' own order.
            If Block11_ConstructionStage = 0 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block11_ConstructionStage = 1 Then
                Me.pb_Block_66.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 67 responds to orders 3, 4 and 6. The Block8_ConstructionStage read under order 3 is
    ''' the same field that tiles 73 and 76 read under orders 2 and 5. Advancing that stage
    ''' therefore also changes their hints when those orders are active.
    ''' </summary>
    Private Sub pb_Block_67_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_67.MouseEnter
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Under order 3 this tile uses the foundation sequence: 0 backhoe, 1 mixer, 2 level.
            If Block8_ConstructionStage = 0 Then
                Me.pb_Block_67.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block8_ConstructionStage = 1 Then
                Me.pb_Block_67.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block8_ConstructionStage = 2 Then
                Me.pb_Block_67.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block37_ConstructionStage = 0 Then
                Me.pb_Block_67.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block37_ConstructionStage = 1 Then
                Me.pb_Block_67.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block37_ConstructionStage = 2 Then
                Me.pb_Block_67.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Order 6 maps this tile to Block26 with the same dig, mix and level steps as order 3.
            If Block26_ConstructionStage = 0 Then
                Me.pb_Block_67.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block26_ConstructionStage = 1 Then
                Me.pb_Block_67.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block26_ConstructionStage = 2 Then
                Me.pb_Block_67.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Under order 6, tile 68 has the longest sequence in this form: nine stages numbered 0 to 8.
    ''' Here it reads Block34_ConstructionStage, the field tile 64 reads under order 4. Only one
    ''' work order number is checked at a time, so the two handlers never read that field under the
    ''' same order.
    ''' </summary>
    Private Sub pb_Block_68_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_68.MouseEnter
        If Global_Storage.WorkOrderNumber = 3 Then
            ' Under order 3 the tile reads Block9, the field tile 74 uses under order 2 with a
            ' four-step sequence. For example, stage 3 shows the tractor on tile 74 but nothing on
            ' this tile.
            If Block9_ConstructionStage = 0 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block9_ConstructionStage = 1 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block9_ConstructionStage = 2 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block38_ConstructionStage = 0 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block38_ConstructionStage = 1 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block38_ConstructionStage = 2 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Trace: with order 6 and the stage at 5, the chain passes stages 0 through 4 and
            ' loads the multimeter image. At stage 8 it loads landscaping. At stage 9 nothing
            ' matches, so the last image set on the tile stays.
            If Block34_ConstructionStage = 0 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block34_ConstructionStage = 1 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block34_ConstructionStage = 2 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block34_ConstructionStage = 3 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Forklift.png")
            ElseIf Block34_ConstructionStage = 4 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
            ElseIf Block34_ConstructionStage = 5 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")
            ElseIf Block34_ConstructionStage = 6 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Crane.png")
            ElseIf Block34_ConstructionStage = 7 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
            ElseIf Block34_ConstructionStage = 8 Then
                Me.pb_Block_68.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 69 responds to orders 3, 4 and 6, each with a three-step sequence. Under order 3 it
    ''' reads Block10, which tile 75 reads under order 2 and tile 79 reads under order 5.
    ''' </summary>
    Private Sub pb_Block_69_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_69.MouseEnter
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block10_ConstructionStage = 0 Then
                Me.pb_Block_69.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block10_ConstructionStage = 1 Then
                Me.pb_Block_69.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block10_ConstructionStage = 2 Then
                Me.pb_Block_69.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block39_ConstructionStage = 0 Then
                Me.pb_Block_69.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block39_ConstructionStage = 1 Then
                Me.pb_Block_69.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block39_ConstructionStage = 2 Then
                Me.pb_Block_69.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Under order 6 the tile reads Block27, which tile 66 reads under order 5 with its
            ' two-step tractor and landscaping sequence. The same stage number can therefore mean
            ' a different tool depending on tile and order: stage 1 gives the mixer here but
            ' landscaping on tile 66.
            If Block27_ConstructionStage = 0 Then
                Me.pb_Block_69.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block27_ConstructionStage = 1 Then
                Me.pb_Block_69.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block27_ConstructionStage = 2 Then
                Me.pb_Block_69.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 70 responds only to orders 4 and 6. Under order 4 it reads Block40 with the three-step
    ''' sequence.
    ''' </summary>
    Private Sub pb_Block_70_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_70.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block40_ConstructionStage = 0 Then
                Me.pb_Block_70.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block40_ConstructionStage = 1 Then
                Me.pb_Block_70.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block40_ConstructionStage = 2 Then
                Me.pb_Block_70.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Under order 6 it reads Block12 with a two-step sequence. Tile 77 reads the same
            ' field under order 3 with three steps, so stage 2 shows the level there and nothing
            ' here.
            If Block12_ConstructionStage = 0 Then
                Me.pb_Block_70.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block12_ConstructionStage = 1 Then
                Me.pb_Block_70.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 71 reacts only to order 4, reading Block41 with the dig, haul and level steps. Under
    ''' any other order the pointer entering it changes nothing.
    ''' </summary>
    Private Sub pb_Block_71_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_71.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            If Block41_ConstructionStage = 0 Then
                Me.pb_Block_71.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block41_ConstructionStage = 1 Then
                Me.pb_Block_71.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block41_ConstructionStage = 2 Then
                Me.pb_Block_71.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 72 handles four work orders, 2 through 5, and reads a different stage field in each:
    ''' Block7, Block32, Block42 and Block28.
    ''' </summary>
    Private Sub pb_Block_72_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_72.MouseEnter
        ' Order 2 uses a four-step sequence: 0 backhoe, 1 cement, 2 level, 3 tractor. Stage 4 or
        ' above loads nothing.
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block7_ConstructionStage = 0 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block7_ConstructionStage = 1 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block7_ConstructionStage = 2 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block7_ConstructionStage = 3 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Order 3 on Block32 has six steps and measures before digging: stage 0 tape measure,
            ' 1 backhoe, 2 cement, 3 level, 4 landscaping, 5 paint brush. On tile 66 under the
            ' same order, cement comes straight after the tape measure at stage 1, so the stage
            ' numbers do not line up between the two tiles.
            If Block32_ConstructionStage = 0 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
            ElseIf Block32_ConstructionStage = 1 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block32_ConstructionStage = 2 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block32_ConstructionStage = 3 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block32_ConstructionStage = 4 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            ElseIf Block32_ConstructionStage = 5 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block42_ConstructionStage = 0 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block42_ConstructionStage = 1 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block42_ConstructionStage = 2 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Order 5 reads Block28 with the tractor and landscaping pair.
            If Block28_ConstructionStage = 0 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            ElseIf Block28_ConstructionStage = 1 Then
                Me.pb_Block_72.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 73 responds to orders 2, 3 and 4. Under order 2 it reads Block8 with the four-step
    ''' sequence ending in the tractor.
    ''' </summary>
    Private Sub pb_Block_73_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_73.MouseEnter
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block8_ConstructionStage = 0 Then
                Me.pb_Block_73.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block8_ConstructionStage = 1 Then
                Me.pb_Block_73.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block8_ConstructionStage = 2 Then
                Me.pb_Block_73.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block8_ConstructionStage = 3 Then
                Me.pb_Block_73.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Under order 3 the tile reads Block4 with only two steps, backhoe then landscaping.
            ' From stage 2 on, the tile keeps its current image.
            If Block4_ConstructionStage = 0 Then
                Me.pb_Block_73.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block4_ConstructionStage = 1 Then
                Me.pb_Block_73.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Under order 4 it reads Block43 with the usual dig, haul and level steps.
            If Block43_ConstructionStage = 0 Then
                Me.pb_Block_73.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block43_ConstructionStage = 1 Then
                Me.pb_Block_73.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block43_ConstructionStage = 2 Then
                Me.pb_Block_73.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 74 responds only to orders 2 and 4. Under order 2 it reads Block9, which tiles 68 and
    ''' 78 read under orders 3 and 5.
    ''' </summary>
    Private Sub pb_Block_74_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_74.MouseEnter
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block9_ConstructionStage = 0 Then
                Me.pb_Block_74.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block9_ConstructionStage = 1 Then
                Me.pb_Block_74.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block9_ConstructionStage = 2 Then
                Me.pb_Block_74.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block9_ConstructionStage = 3 Then
                Me.pb_Block_74.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Under order 4 the tile reads Block44; stages 0, 1 and 2 select backhoe, dump truck
            ' and level.
            If Block44_ConstructionStage = 0 Then
                Me.pb_Block_74.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block44_ConstructionStage = 1 Then
                Me.pb_Block_74.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block44_ConstructionStage = 2 Then
                Me.pb_Block_74.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 75 reads Block10 under order 2. Under order 5, tile 79 reads the same field with only
    ''' two steps. At stage 2 this tile shows the level, while tile 79 loads nothing.
    ''' </summary>
    Private Sub pb_Block_75_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_75.MouseEnter
        If Global_Storage.WorkOrderNumber = 2 Then
            If Block10_ConstructionStage = 0 Then
                Me.pb_Block_75.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block10_ConstructionStage = 1 Then
                Me.pb_Block_75.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block10_ConstructionStage = 2 Then
                Me.pb_Block_75.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block10_ConstructionStage = 3 Then
                Me.pb_Block_75.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' Under order 4 the tile reads Block45 with the three-step sequence.
            If Block45_ConstructionStage = 0 Then
                Me.pb_Block_75.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block45_ConstructionStage = 1 Then
                Me.pb_Block_75.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block45_ConstructionStage = 2 Then
                Me.pb_Block_75.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 76 is one of the two tiles in this form that respond to work order 1; tile 80 is the
    ''' other. Under order 1 it reads Block5 with a two-step backhoe and landscaping sequence.
    ''' </summary>
    Private Sub pb_Block_76_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_76.MouseEnter
        If Global_Storage.WorkOrderNumber = 1 Then
            If Block5_ConstructionStage = 0 Then
                Me.pb_Block_76.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block5_ConstructionStage = 1 Then
                Me.pb_Block_76.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            ' Under order 3 it reads Block11 with dig, mix and level. Tile 66 reads the same field
            ' under order 6 with two steps, so stage 1 gives the mixer here and landscaping there.
            If Block11_ConstructionStage = 0 Then
                Me.pb_Block_76.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block11_ConstructionStage = 1 Then
                Me.pb_Block_76.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block11_ConstructionStage = 2 Then
                Me.pb_Block_76.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Under order 5 it reads Block8 with the tractor and landscaping pair.
            If Block8_ConstructionStage = 0 Then
                Me.pb_Block_76.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            ElseIf Block8_ConstructionStage = 1 Then
                Me.pb_Block_76.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 77 responds to orders 3, 4 and 5. Under order 4 it reads Block61 with a two-step
    ''' backhoe and landscaping sequence, unlike the three-step dig, haul and level used by the
    ''' other tiles under that order.
    ''' </summary>
    Private Sub pb_Block_77_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_77.MouseEnter
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block12_ConstructionStage = 0 Then
                Me.pb_Block_77.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block12_ConstructionStage = 1 Then
                Me.pb_Block_77.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block12_ConstructionStage = 2 Then
                Me.pb_Block_77.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            ' For example, with order 4 and Block61 at stage 2, no branch matches and the tile
            ' keeps its image.
            If Block61_ConstructionStage = 0 Then
                Me.pb_Block_77.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block61_ConstructionStage = 1 Then
                Me.pb_Block_77.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Under order 5 the tile reads Block19 with the tractor and landscaping pair.
            If Block19_ConstructionStage = 0 Then
                Me.pb_Block_77.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            ElseIf Block19_ConstructionStage = 1 Then
                Me.pb_Block_77.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 78 responds only to orders 3 and 5, reading Block13 and Block9 respectively.
    ''' </summary>
    Private Sub pb_Block_78_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_78.MouseEnter
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block13_ConstructionStage = 0 Then
                Me.pb_Block_78.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block13_ConstructionStage = 1 Then
                Me.pb_Block_78.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block13_ConstructionStage = 2 Then
                Me.pb_Block_78.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Under order 5, stage 0 shows the tractor and stage 1 shows landscaping. Block9
            ' values from 2 upward, which tile 74 uses under order 2, load nothing here.
            If Block9_ConstructionStage = 0 Then
                Me.pb_Block_78.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            ElseIf Block9_ConstructionStage = 1 Then
                Me.pb_Block_78.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 79 responds only to orders 3 and 5. It reads Block14 under order 3 and Block10 under
    ''' order 5.
    ''' </summary>
    Private Sub pb_Block_79_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_79.MouseEnter
        If Global_Storage.WorkOrderNumber = 3 Then
            If Block14_ConstructionStage = 0 Then
                Me.pb_Block_79.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block14_ConstructionStage = 1 Then
                Me.pb_Block_79.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block14_ConstructionStage = 2 Then
                Me.pb_Block_79.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Trace: with order 5 and Block10 at stage 1, the tractor test fails and the
            ' landscaping image loads. At stage 3, where tile 75 would show the tractor under
            ' order 2, this tile loads nothing.
            If Block10_ConstructionStage = 0 Then
                Me.pb_Block_79.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            ElseIf Block10_ConstructionStage = 1 Then
                Me.pb_Block_79.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Tile 80 responds to orders 1, 3 and 5. It reads Block6 under order 1, Block15 under order 3
    ''' and Block11 under order 5.
    ''' </summary>
    Private Sub pb_Block_80_MouseEnter(sender As Object, e As EventArgs) Handles pb_Block_80.MouseEnter
        If Global_Storage.WorkOrderNumber = 1 Then
            ' Under order 1, stage 0 shows the backhoe and stage 1 shows landscaping. Stage values
            ' from 2 upward leave the tile unchanged.
            If Block6_ConstructionStage = 0 Then
                Me.pb_Block_80.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block6_ConstructionStage = 1 Then
                Me.pb_Block_80.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 3 Then
            If Block15_ConstructionStage = 0 Then
                Me.pb_Block_80.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block15_ConstructionStage = 1 Then
                Me.pb_Block_80.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block15_ConstructionStage = 2 Then
                Me.pb_Block_80.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Under order 5 it reads Block11 with the tractor and landscaping pair. That field is
            ' also read by tiles 66 and 76 under orders 6 and 3, so its value shapes the hints on
            ' three tiles across those orders.
            If Block11_ConstructionStage = 0 Then
                Me.pb_Block_80.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            ElseIf Block11_ConstructionStage = 1 Then
                Me.pb_Block_80.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If
    End Sub
End Class

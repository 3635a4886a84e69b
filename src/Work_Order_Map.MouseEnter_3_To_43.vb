Partial Public Class Work_Order_Map

    ''' <summary>
    ''' Acts only when Global_Storage.WorkOrderNumber is 4 and reads Block71_ConstructionStage. For
    ''' any other order number the handler does nothing, and the tile keeps whatever picture it was
    ''' last given.
    ''' </summary>
    Private Sub pb_Block_3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_3.MouseEnter
        If Global_Storage.WorkOrderNumber = 4 Then
            ' The If lines are tested from top to bottom, and each match ends the handler with
            ' Exit Sub, so at most one prompt is loaded. A stage of 2, for example, fails the 0
            ' and 1 tests, loads Use_Level.png and returns. A stage outside 0 to 4 matches
            ' nothing, and the picture stays as it was.
            If Block71_ConstructionStage = 0 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png") : Exit Sub
            If Block71_ConstructionStage = 1 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png") : Exit Sub
            If Block71_ConstructionStage = 2 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png") : Exit Sub
            If Block71_ConstructionStage = 3 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png") : Exit Sub
            ' Stage 4 is the highest value this handler answers. The prompt replaces the terrain
            ' picture itself rather than drawing over it, and nothing in these handlers puts the
            ' terrain back when the pointer leaves.
            If Block71_ConstructionStage = 4 Then pb_Block_3.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png") : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Responds only under work order 6 and reads Block1_ConstructionStage with two stages. A value
    ''' of 0 shows the backhoe prompt, a value of 1 shows the landscaping prompt, and any other
    ''' value leaves the tile alone.
    ''' </summary>
    Private Sub pb_Block_7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_7.MouseEnter
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block1_ConstructionStage = 0 Then pb_Block_7.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png") : Exit Sub
            If Block1_ConstructionStage = 1 Then pb_Block_7.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png") : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the tile 7 handler but reads Block21_ConstructionStage across
    ''' three stages: 0 shows the backhoe, 1 the mixer and 2 the level. A stage of 3 or more, or a
    ''' negative one, matches no line and leaves the construction picture from WorkOrder6 in place.
    ''' </summary>
    Private Sub pb_Block_8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Block_8.MouseEnter
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block21_ConstructionStage = 0 Then pb_Block_8.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png") : Exit Sub
            If Block21_ConstructionStage = 1 Then pb_Block_8.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png") : Exit Sub
            ' Adding a stage means appending another If line below this one. Because every earlier
            ' line exits on a match, a new line is reached only by values that none of the earlier
            ' tests took.
            If Block21_ConstructionStage = 2 Then pb_Block_8.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png") : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' On hover, plot 9 shows a hint only during work order 6, where it follows Block2 through two
    ''' steps: stage 0 asks for the backhoe and stage 1 for landscaping. Any other order or stage
    ''' leaves the background as it was, so the picture from an earlier hover stays.
    ''' </summary>
    Private Sub pb_Block_9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_9.MouseEnter

        ' The work order is read afresh on every hover. A change to it appears the next time the
        ' pointer enters the plot, not while the pointer stays inside, because MouseEnter fires
        ' only on entry.
        If Global_Storage.WorkOrderNumber = 6 Then
            If Block2_ConstructionStage = 0 Then
                ' Image.FromFile resolves this relative path against the process's current
                ' directory and throws if the file cannot be found or read, so the Images folder
                ' must sit there at run time.
                pb_Block_9.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_9.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 19 is active only in work order 3 and reads Block1. Stage 0 shows the backhoe, stage 1
    ''' shows landscaping, and stage 2 or higher leaves the last picture in place.
    ''' </summary>
    Private Sub pb_Block_19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_19.MouseEnter

        If Global_Storage.WorkOrderNumber = 3 Then
            If Block1_ConstructionStage = 0 Then
                pb_Block_19.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_19.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 21 plays two roles. In work order 5 it follows Block1 through a six-step sequence, and
    ''' in work order 6 it follows Block3 through the two-step backhoe and landscaping sequence. The
    ''' work order is checked first, so the same plot reads a different counter depending on which
    ''' order is in play.
    ''' </summary>
    Private Sub pb_Block_21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_21.MouseEnter


        ' Example: with order 5 and Block1 at 3, the chain reaches the fourth branch and loads the
        ' multi meter picture. With Block1 at 6, no branch matches and the picture does not
        ' change.
        If Global_Storage.WorkOrderNumber = 5 Then
            If Block1_ConstructionStage = 0 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")

            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")

            ElseIf Block1_ConstructionStage = 2 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block1_ConstructionStage = 3 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")

            ElseIf Block1_ConstructionStage = 4 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")

            ElseIf Block1_ConstructionStage = 5 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            ' Under order 6 this plot no longer looks at Block1, so Block1 progress made during
            ' order 5 has no effect here.
            If Block3_ConstructionStage = 0 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block3_ConstructionStage = 1 Then
                pb_Block_21.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 22 responds only in work order 6. It reads Block4 and uses the same backhoe then
    ''' landscaping steps as plot 9.
    ''' </summary>
    Private Sub pb_Block_22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_22.MouseEnter

        If Global_Storage.WorkOrderNumber = 6 Then
            If Block4_ConstructionStage = 0 Then
                pb_Block_22.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block4_ConstructionStage = 1 Then
                pb_Block_22.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 23 responds only in work order 6 and reads Block22, which drives a three-step sequence
    ''' of backhoe, mixer and level. At stage 3 or above the current picture stays.
    ''' </summary>
    Private Sub pb_Block_23_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_23.MouseEnter

        If Global_Storage.WorkOrderNumber = 6 Then
            If Block22_ConstructionStage = 0 Then
                pb_Block_23.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block22_ConstructionStage = 1 Then
                pb_Block_23.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block22_ConstructionStage = 2 Then
                pb_Block_23.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Plot 24 is active in work order 6 only and follows Block5 through the two-step backhoe and
    ''' landscaping sequence.
    ''' </summary>
    Private Sub pb_Block_24_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_24.MouseEnter

        If Global_Storage.WorkOrderNumber = 6 Then
            If Block5_ConstructionStage = 0 Then
                pb_Block_24.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block5_ConstructionStage = 1 Then
                pb_Block_24.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Plot 25 is active in work order 6 only and follows Block6 through the same two steps.
    ''' </summary>
    Private Sub pb_Block_25_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_25.MouseEnter

        If Global_Storage.WorkOrderNumber = 6 Then
            If Block6_ConstructionStage = 0 Then
                pb_Block_25.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block6_ConstructionStage = 1 Then
                pb_Block_25.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Plot 28 is active only in work order 4 and reads Block69, a counter no other plot uses. Its
    ''' five steps are tape measure, cement, level, paint brush and landscaping. For example,
    ''' Block69 at 2 shows the level picture.
    ''' </summary>
    Private Sub pb_Block_28_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_28.MouseEnter


        If Global_Storage.WorkOrderNumber = 4 Then
            ' Each test compares one exact value, so the chain stops at the first match. A
            ' negative stage or one above 4 matches nothing and leaves the background untouched.
            If Block69_ConstructionStage = 0 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")

            ElseIf Block69_ConstructionStage = 1 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")

            ElseIf Block69_ConstructionStage = 2 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block69_ConstructionStage = 3 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")

            ElseIf Block69_ConstructionStage = 4 Then
                pb_Block_28.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If

     
    End Sub

    ''' <summary>
    ''' In work order 4, plots 31 through 43 each follow their own counter, Block1 through Block13
    ''' in plot order, through the same three steps: backhoe, dump truck, then level. Plot 31 takes
    ''' Block1.
    ''' </summary>
    Private Sub pb_Block_31_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_31.MouseEnter

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block1_ConstructionStage = 0 Then
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block1_ConstructionStage = 2 Then
                pb_Block_31.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Plot 32 reads Block2 under work order 4, the next counter in the run from plot 31 to plot
    ''' 43.
    ''' </summary>
    Private Sub pb_Block_32_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_32.MouseEnter


        If Global_Storage.WorkOrderNumber = 4 Then
            If Block2_ConstructionStage = 0 Then
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block2_ConstructionStage = 2 Then
                pb_Block_32.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Plot 33 reads Block3 under work order 4 with the backhoe, dump truck and level steps.
    ''' </summary>
    Private Sub pb_Block_33_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_33.MouseEnter

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block3_ConstructionStage = 0 Then
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block3_ConstructionStage = 1 Then
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block3_ConstructionStage = 2 Then
                pb_Block_33.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 34 reads Block4 under work order 4. Stage 3 or above keeps whatever picture was set
    ''' last.
    ''' </summary>
    Private Sub pb_Block_34_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_34.MouseEnter

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block4_ConstructionStage = 0 Then
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block4_ConstructionStage = 1 Then
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block4_ConstructionStage = 2 Then
                pb_Block_34.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 35 reads Block5 under work order 4. Block5 also drives plot 43 in order 5 and plot 24
    ''' in order 6.
    ''' </summary>
    Private Sub pb_Block_35_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_35.MouseEnter

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block5_ConstructionStage = 0 Then
                pb_Block_35.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block5_ConstructionStage = 1 Then
                pb_Block_35.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block5_ConstructionStage = 2 Then
                pb_Block_35.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 36 is used by three work orders with three different counters: Block6 in order 4,
    ''' Block23 in order 5 and Block7 in order 6. The If/ElseIf on the work order picks one branch,
    ''' so each hover reads only one counter.
    ''' </summary>
    Private Sub pb_Block_36_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_36.MouseEnter

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block6_ConstructionStage = 0 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block6_ConstructionStage = 1 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block6_ConstructionStage = 2 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block23_ConstructionStage = 0 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            ElseIf Block23_ConstructionStage = 1 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block7_ConstructionStage = 0 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block7_ConstructionStage = 1 Then
                pb_Block_36.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 37 is the busiest plot. It reads Block7 in order 4, Block4 in order 5 with the six-step
    ''' sequence from tape measure to landscaping, and Block32 in order 6 with the longest sequence
    ''' in this class.
    ''' </summary>
    Private Sub pb_Block_37_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_37.MouseEnter


        If Global_Storage.WorkOrderNumber = 4 Then
            If Block7_ConstructionStage = 0 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block7_ConstructionStage = 1 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block7_ConstructionStage = 2 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block4_ConstructionStage = 0 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
            ElseIf Block4_ConstructionStage = 1 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block4_ConstructionStage = 2 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block4_ConstructionStage = 3 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")
            ElseIf Block4_ConstructionStage = 4 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
            ElseIf Block4_ConstructionStage = 5 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block32_ConstructionStage = 0 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block32_ConstructionStage = 1 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block32_ConstructionStage = 2 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block32_ConstructionStage = 3 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Forklift.png")
            ElseIf Block32_ConstructionStage = 4 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
            ElseIf Block32_ConstructionStage = 5 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")
            ElseIf Block32_ConstructionStage = 6 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Crane.png")
            ElseIf Block32_ConstructionStage = 7 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
            ElseIf Block32_ConstructionStage = 8 Then
                pb_Block_37.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 38 reads a different counter in each of three work orders. It uses Block29 with five
    ''' steps in order 3, Block8 with the backhoe, dump truck and level steps in order 4, and
    ''' Block23 with backhoe, mixer and level in order 6. In any other work order the plot keeps its
    ''' current picture.
    ''' </summary>
    Private Sub pb_Block_38_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_38.MouseEnter


        If Global_Storage.WorkOrderNumber = 3 Then
            If Block29_ConstructionStage = 0 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")

            ElseIf Block29_ConstructionStage = 1 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")

            ElseIf Block29_ConstructionStage = 2 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block29_ConstructionStage = 3 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")

            ElseIf Block29_ConstructionStage = 4 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block8_ConstructionStage = 0 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block8_ConstructionStage = 1 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block8_ConstructionStage = 2 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block23_ConstructionStage = 0 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block23_ConstructionStage = 1 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block23_ConstructionStage = 2 Then
                pb_Block_38.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 39 reads Block9 in order 4 and Block33 in order 6. Block33 uses the same nine-step
    ''' sequence as Block32 on plot 37, so the two plots move through identical tools.
    ''' </summary>
    Private Sub pb_Block_39_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_39.MouseEnter

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block9_ConstructionStage = 0 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block9_ConstructionStage = 1 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block9_ConstructionStage = 2 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block33_ConstructionStage = 0 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block33_ConstructionStage = 1 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")
            ElseIf Block33_ConstructionStage = 2 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block33_ConstructionStage = 3 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Forklift.png")
            ElseIf Block33_ConstructionStage = 4 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
            ElseIf Block33_ConstructionStage = 5 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")
            ElseIf Block33_ConstructionStage = 6 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Crane.png")
            ElseIf Block33_ConstructionStage = 7 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
            ElseIf Block33_ConstructionStage = 8 Then
                pb_Block_39.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Plot 40 reads a different counter in each of two work orders: Block10 in order 4 (backhoe,
    ''' dump truck, level) and Block8 in order 6 (backhoe, landscaping). Block8 is also plot 38's
    ''' counter in order 4. Only one work order value is current at a time, so the two readings
    ''' never apply together.
    ''' </summary>
    Private Sub pb_Block_40_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_40.MouseEnter

        If Global_Storage.WorkOrderNumber = 4 Then
            If Block10_ConstructionStage = 0 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block10_ConstructionStage = 1 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block10_ConstructionStage = 2 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        ElseIf Global_Storage.WorkOrderNumber = 6 Then
            If Block8_ConstructionStage = 0 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block8_ConstructionStage = 1 Then
                pb_Block_40.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Plot 41 follows Block2 in work order 3 (backhoe, landscaping) and Block11 in work order 4
    ''' (backhoe, dump truck, level).
    ''' </summary>
    Private Sub pb_Block_41_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_41.MouseEnter

        If Global_Storage.WorkOrderNumber = 3 Then
            If Block2_ConstructionStage = 0 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block11_ConstructionStage = 0 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block11_ConstructionStage = 1 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block11_ConstructionStage = 2 Then
                pb_Block_41.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Plot 42 reads Block1 in order 2 with four steps (backhoe, cement, level, tractor), Block12
    ''' in order 4, and Block2 in order 5 with the six-step sequence. Plot 43 mirrors it with the
    ''' next counters, so in order 2 the two plots progress independently on Block1 and Block2.
    ''' </summary>
    Private Sub pb_Block_42_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_42.MouseEnter

        If Global_Storage.WorkOrderNumber = 2 Then
            If Block1_ConstructionStage = 0 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block1_ConstructionStage = 1 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block1_ConstructionStage = 2 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block1_ConstructionStage = 3 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block12_ConstructionStage = 0 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block12_ConstructionStage = 1 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block12_ConstructionStage = 2 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            If Block2_ConstructionStage = 0 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block2_ConstructionStage = 2 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block2_ConstructionStage = 3 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")
            ElseIf Block2_ConstructionStage = 4 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
            ElseIf Block2_ConstructionStage = 5 Then
                pb_Block_42.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Plot 43 reads Block2 in order 2, Block13 in order 4 and Block5 in order 5. In each order it
    ''' uses the same step list as plot 42.
    ''' </summary>
    Private Sub pb_Block_43_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Block_43.MouseEnter

        If Global_Storage.WorkOrderNumber = 2 Then
            If Block2_ConstructionStage = 0 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block2_ConstructionStage = 1 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block2_ConstructionStage = 2 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block2_ConstructionStage = 3 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 4 Then
            If Block13_ConstructionStage = 0 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")
            ElseIf Block13_ConstructionStage = 1 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_DumpTruck.png")
            ElseIf Block13_ConstructionStage = 2 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            End If

        ElseIf Global_Storage.WorkOrderNumber = 5 Then
            ' Example: with order 5 and Block5 at 1, the cement picture loads. At stage 6 or
            ' above, nothing in this chain changes the background.
            If Block5_ConstructionStage = 0 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")
            ElseIf Block5_ConstructionStage = 1 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")
            ElseIf Block5_ConstructionStage = 2 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")
            ElseIf Block5_ConstructionStage = 3 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")
            ElseIf Block5_ConstructionStage = 4 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")
            ElseIf Block5_ConstructionStage = 5 Then
                pb_Block_43.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")
            End If
        End If

    End Sub

End Class

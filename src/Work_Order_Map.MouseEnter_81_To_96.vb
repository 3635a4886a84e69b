Option Strict On

Partial Public Class Work_Order_Map

#Region "        Mouse Hover Events"

    'WO3
    Private Sub pb_Block_81_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_81.MouseEnter

        ' Chooses the tool hint for picture box 81 in two steps: it checks the global work order
        ' number first, then reads the stage counter of whichever Block field that order assigns
        ' to this plot. For order 1, order 2, or any number outside 3 to 6, no branch matches and
        ' the current background stays as it is. Nothing in these handlers puts back the earlier
        ' background, so the hint stays in place after the pointer has moved on.
        If Global_Storage.WorkOrderNumber = 3 Then

            ' Under order 3 this plot follows Block16_ConstructionStage through three stages:
            ' backhoe at 0, mixer at 1, level at 2. A value of 3 or higher, or a negative one,
            ' matches none of them, and the last image shown stays.
            If Block16_ConstructionStage = 0 Then
                ' Image.FromFile resolves this relative path against the process's current working
                ' directory. If the file cannot be found, it throws FileNotFoundException, and
                ' nothing in this handler catches it. Every hover decodes a new Image from disk
                ' and does not reuse a cached one.
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block16_ConstructionStage = 1 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block16_ConstructionStage = 2 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO4
        ElseIf Global_Storage.WorkOrderNumber = 4 Then

            ' Order 4 points this same picture box at a different counter, Block62, for a
            ' two-stage plot. Backhoe shows at stage 0, landscaping at stage 1, and later stages
            ' show nothing new.
            If Block62_ConstructionStage = 0 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block62_ConstructionStage = 1 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Order 5 reads Block20 with a tractor-then-landscaping sequence. Picture box 86 reads
            ' the same Block20 under order 3, where the list is backhoe, mixer, level. For
            ' example, a value of 1 means landscaping here but mixer there.
            If Block20_ConstructionStage = 0 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block20_ConstructionStage = 1 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO6
        ElseIf Global_Storage.WorkOrderNumber = 6 Then

            ' Order 6 reads Block13. Picture box 84 reads Block13 under order 5, and picture box
            ' 89 reads it under order 2. One counter is therefore compared against three different
            ' stage lists, depending on the current order.
            If Block13_ConstructionStage = 0 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block13_ConstructionStage = 1 Then
                pb_Block_81.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

    'WO3
    Private Sub pb_Block_82_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_82.MouseEnter

        ' Hint handler for picture box 82, covering orders 3, 5 and 6. Orders 1 and 2, order 4 and
        ' any other number change nothing. Each order uses its own Block counter, chosen in the
        ' branches below.
        If Global_Storage.WorkOrderNumber = 3 Then

            ' Block17 drives the three-stage foundation sequence under order 3. Picture box 89
            ' reads the same counter under order 5, with tractor and landscaping instead.
            If Block17_ConstructionStage = 0 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block17_ConstructionStage = 1 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block17_ConstructionStage = 2 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Under order 5 this plot reads Block12. Picture box 88 reads Block12 under order 2
            ' with a four-stage list. Example: a stored value of 1 gives landscaping here but
            ' cement over box 88 during order 2, and a value of 3 gives nothing here but a tractor
            ' there.
            If Block12_ConstructionStage = 0 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block12_ConstructionStage = 1 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO6
        ElseIf Global_Storage.WorkOrderNumber = 6 Then


            ' Order 6 gives this plot the longest sequence in the region, nine stages numbered 0
            ' to 8. Worked example: if Block35_ConstructionStage is 4, the first four tests fail
            ' and the tape measure hint loads. Picture box 84 runs the same nine-stage list on
            ' Block36.
            If Block35_ConstructionStage = 0 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block35_ConstructionStage = 1 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block35_ConstructionStage = 2 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block35_ConstructionStage = 3 Then
                ' Stage 3 marks the move from the foundation steps (backhoe, mixer, level) to the
                ' building steps. Forklift, tape measure, multimeter, crane and paintbrush follow
                ' in that fixed order.
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Forklift.png")

            ElseIf Block35_ConstructionStage = 4 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")

            ElseIf Block35_ConstructionStage = 5 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")

            ElseIf Block35_ConstructionStage = 6 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Crane.png")

            ElseIf Block35_ConstructionStage = 7 Then
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")

            ElseIf Block35_ConstructionStage = 8 Then
                ' Stage 8 is the last value tested. Once the counter goes past 8, no branch
                ' applies and the landscaping image loaded last stays on the plot.
                pb_Block_82.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

    'WO3
    Private Sub pb_Block_83_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_83.MouseEnter

        ' Hint handler for picture box 83, which has a branch for each of orders 3, 4, 5 and 6. A
        ' different Block counter is read for each order, and the stage lists differ in both
        ' length and tool order.
        If Global_Storage.WorkOrderNumber = 3 Then

            ' Block33 under order 3 has six stages. It starts with the tape measure instead of the
            ' backhoe and uses the cement image rather than the mixer for the pour step. So stage
            ' 0 gives the tape measure, and stage 2 gives cement.
            If Block33_ConstructionStage = 0 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")

            ElseIf Block33_ConstructionStage = 1 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block33_ConstructionStage = 2 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")

            ElseIf Block33_ConstructionStage = 3 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block33_ConstructionStage = 4 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            ElseIf Block33_ConstructionStage = 5 Then
                ' Paintbrush comes at stage 5, after landscaping at 4. Order 4 on this plot uses
                ' the reverse order, paintbrush at 3 and then landscaping at 4, so the same tool
                ' can sit at different stage numbers.
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")

            End If

            'WO4
        ElseIf Global_Storage.WorkOrderNumber = 4 Then

            ' Order 4 reads Block70 through five stages, 0 to 4. There is no backhoe step: tape
            ' measure at 0 is followed directly by cement at 1.
            If Block70_ConstructionStage = 0 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")

            ElseIf Block70_ConstructionStage = 1 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")

            ElseIf Block70_ConstructionStage = 2 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block70_ConstructionStage = 3 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")

            ElseIf Block70_ConstructionStage = 4 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Under order 5 this plot reads Block22, with tractor at 0 and landscaping at 1.
            ' Picture box 88 reads Block22 under order 3 as backhoe, mixer, level.
            If Block22_ConstructionStage = 0 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block22_ConstructionStage = 1 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO6
        ElseIf Global_Storage.WorkOrderNumber = 6 Then

            ' Order 6 reads Block28 through the three-stage backhoe, mixer and level sequence.
            ' Stage 3 and above show no further hint.
            If Block28_ConstructionStage = 0 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block28_ConstructionStage = 1 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block28_ConstructionStage = 2 Then
                pb_Block_83.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

        End If

    End Sub

    'WO1
    Private Sub pb_Block_84_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_84.MouseEnter

        ' Hint handler for picture box 84, covering orders 1, 3, 5 and 6. It is one of only two
        ' handlers here with an order-1 branch; the other is box 88.
        If Global_Storage.WorkOrderNumber = 1 Then

            ' Block7 under order 1 is a two-stage plot: backhoe at 0, landscaping at 1.
            If Block7_ConstructionStage = 0 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block7_ConstructionStage = 1 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO3
        ElseIf Global_Storage.WorkOrderNumber = 3 Then

            ' Order 3 reads Block18 through three stages. Picture box 90 reads Block18 under order
            ' 5 as tractor and landscaping.
            If Block18_ConstructionStage = 0 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block18_ConstructionStage = 1 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block18_ConstructionStage = 2 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Order 5 reads Block13, the same counter box 81 reads under order 6 and box 89 reads
            ' under order 2.
            If Block13_ConstructionStage = 0 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block13_ConstructionStage = 1 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO6
        ElseIf Global_Storage.WorkOrderNumber = 6 Then

            ' Order 6 gives Block36 the same nine-stage list that box 82 gives Block35. Worked
            ' example: a value of 6 fails the tests for 0 through 5 and loads the crane image, and
            ' a value of 9 loads nothing.
            If Block36_ConstructionStage = 0 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block36_ConstructionStage = 1 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block36_ConstructionStage = 2 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block36_ConstructionStage = 3 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Forklift.png")

            ElseIf Block36_ConstructionStage = 4 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tape_Measure.png")

            ElseIf Block36_ConstructionStage = 5 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Multi_Meter.png")

            ElseIf Block36_ConstructionStage = 6 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Crane.png")

            ElseIf Block36_ConstructionStage = 7 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_PaintBrush.png")

            ElseIf Block36_ConstructionStage = 8 Then
                pb_Block_84.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

    'WO3
    Private Sub pb_Block_85_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_85.MouseEnter

        ' Hint handler for picture box 85, covering orders 3 to 6. Every branch except the order-3
        ' branch is a two-stage list.
        If Global_Storage.WorkOrderNumber = 3 Then

            If Block19_ConstructionStage = 0 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block19_ConstructionStage = 1 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block19_ConstructionStage = 2 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO4
        ElseIf Global_Storage.WorkOrderNumber = 4 Then

            ' Order 4 reads Block63: backhoe at 0, landscaping at 1.
            If Block63_ConstructionStage = 0 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block63_ConstructionStage = 1 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Order 5 reads Block14 as tractor, then landscaping.
            If Block14_ConstructionStage = 0 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block14_ConstructionStage = 1 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO6
        ElseIf Global_Storage.WorkOrderNumber = 6 Then

            ' Order 6 reads Block14 again, the counter the order-5 branch above reads. The first
            ' hint under order 6 therefore depends on the value Block14 holds at hover time: 0
            ' gives backhoe, 1 gives landscaping, and 2 or more gives nothing.
            If Block14_ConstructionStage = 0 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block14_ConstructionStage = 1 Then
                pb_Block_85.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

    'WO3
    Private Sub pb_Block_86_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_86.MouseEnter

        ' Hint handler for picture box 86, which responds only under orders 3 and 5.
        If Global_Storage.WorkOrderNumber = 3 Then

            If Block20_ConstructionStage = 0 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block20_ConstructionStage = 1 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block20_ConstructionStage = 2 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Order 5 reads Block15. Picture box 96 reads Block15 under order 6, where stage 0
            ' shows the backhoe instead of the tractor.
            If Block15_ConstructionStage = 0 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block15_ConstructionStage = 1 Then
                pb_Block_86.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

    'WO2
    Private Sub pb_Block_87_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_87.MouseEnter

        ' Hint handler for picture box 87, covering orders 2, 3 and 5.
        If Global_Storage.WorkOrderNumber = 2 Then

            ' Block11 under order 2 runs through four stages and ends with the tractor rather than
            ' landscaping. Every order-2 branch in this region, on boxes 87, 88 and 89, follows
            ' this backhoe, cement, level, tractor pattern.
            If Block11_ConstructionStage = 0 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block11_ConstructionStage = 1 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")

            ElseIf Block11_ConstructionStage = 2 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block11_ConstructionStage = 3 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            End If

            'WO3
        ElseIf Global_Storage.WorkOrderNumber = 3 Then

            ' Order 3 reads Block21 through backhoe, mixer and level.
            If Block21_ConstructionStage = 0 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block21_ConstructionStage = 1 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block21_ConstructionStage = 2 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Order 5 reads the same Block21 counter, this time with a two-stage list. Example:
            ' with Block21 at 1, order 3 shows the mixer and order 5 shows landscaping. With
            ' Block21 at 2, order 3 shows the level and order 5 leaves the image unchanged.
            If Block21_ConstructionStage = 0 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block21_ConstructionStage = 1 Then
                pb_Block_87.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

    'WO1
    Private Sub pb_Block_88_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_88.MouseEnter

        ' Hint handler for picture box 88, which has branches for four orders: 1, 2, 3 and 5.
        ' Order 4, order 6 and any other number change nothing.
        If Global_Storage.WorkOrderNumber = 1 Then

            If Block8_ConstructionStage = 0 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block8_ConstructionStage = 1 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO2
        ElseIf Global_Storage.WorkOrderNumber = 2 Then

            ' Order 2 reads Block12 through the four-stage list, ending with the tractor at 3.
            If Block12_ConstructionStage = 0 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block12_ConstructionStage = 1 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")

            ElseIf Block12_ConstructionStage = 2 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block12_ConstructionStage = 3 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            End If

            'WO3
        ElseIf Global_Storage.WorkOrderNumber = 3 Then

            ' Order 3 reads Block22, the counter box 83 reads under order 5.
            If Block22_ConstructionStage = 0 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block22_ConstructionStage = 1 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block22_ConstructionStage = 2 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Order 5 reads Block16, which box 81 reads under order 3 as a three-stage list.
            If Block16_ConstructionStage = 0 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block16_ConstructionStage = 1 Then
                pb_Block_88.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

    'WO2
    Private Sub pb_Block_89_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_89.MouseEnter

        ' Hint handler for picture box 89, covering orders 2, 3, 4 and 5.
        If Global_Storage.WorkOrderNumber = 2 Then

            If Block13_ConstructionStage = 0 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block13_ConstructionStage = 1 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Cement.png")

            ElseIf Block13_ConstructionStage = 2 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            ElseIf Block13_ConstructionStage = 3 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            End If

            'WO3
        ElseIf Global_Storage.WorkOrderNumber = 3 Then

            If Block23_ConstructionStage = 0 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block23_ConstructionStage = 1 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block23_ConstructionStage = 2 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO4
        ElseIf Global_Storage.WorkOrderNumber = 4 Then

            ' Order 4 reads Block64, a two-stage backhoe-then-landscaping plot.
            If Block64_ConstructionStage = 0 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block64_ConstructionStage = 1 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Order 5 reads Block17, which box 82 reads under order 3.
            If Block17_ConstructionStage = 0 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block17_ConstructionStage = 1 Then
                pb_Block_89.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

    'WO3
    Private Sub pb_Block_90_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_90.MouseEnter

        ' Hint handler for picture box 90, covering orders 3 and 5 only.
        If Global_Storage.WorkOrderNumber = 3 Then

            If Block24_ConstructionStage = 0 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block24_ConstructionStage = 1 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block24_ConstructionStage = 2 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO5
        ElseIf Global_Storage.WorkOrderNumber = 5 Then

            ' Order 5 reads Block18, the counter box 84 reads under order 3.
            If Block18_ConstructionStage = 0 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Tractor.png")

            ElseIf Block18_ConstructionStage = 1 Then
                pb_Block_90.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

    'WO4
    Private Sub pb_Block_91_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_91.MouseEnter

        ' Hint handler for picture box 91, which responds under order 4 alone. Under any other
        ' work order it does nothing.
        If Global_Storage.WorkOrderNumber = 4 Then

            ' Block46 uses the three-stage foundation list. Stage 3 and above leave the last hint
            ' in place.
            If Block46_ConstructionStage = 0 Then
                pb_Block_91.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block46_ConstructionStage = 1 Then
                pb_Block_91.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block46_ConstructionStage = 2 Then
                pb_Block_91.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

        End If

    End Sub

    'WO4
    Private Sub pb_Block_92_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_92.MouseEnter

        ' Hint handler for picture box 92, order 4 only, driven by Block47 with the same
        ' three-stage list.
        If Global_Storage.WorkOrderNumber = 4 Then

            If Block47_ConstructionStage = 0 Then
                pb_Block_92.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block47_ConstructionStage = 1 Then
                pb_Block_92.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block47_ConstructionStage = 2 Then
                pb_Block_92.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

        End If

    End Sub

    'WO4
    Private Sub pb_Block_93_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_93.MouseEnter

        ' Hint handler for picture box 93, order 4 only, driven by Block48.
        If Global_Storage.WorkOrderNumber = 4 Then

            If Block48_ConstructionStage = 0 Then
                pb_Block_93.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block48_ConstructionStage = 1 Then
                pb_Block_93.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block48_ConstructionStage = 2 Then
                pb_Block_93.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

        End If

    End Sub

    'WO4
    Private Sub pb_Block_94_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_94.MouseEnter

        ' Hint handler for picture box 94, order 4 only, driven by Block49.
        If Global_Storage.WorkOrderNumber = 4 Then

            If Block49_ConstructionStage = 0 Then
                pb_Block_94.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block49_ConstructionStage = 1 Then
                pb_Block_94.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block49_ConstructionStage = 2 Then
                pb_Block_94.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

        End If

    End Sub

    'WO3
    Private Sub pb_Block_95_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_95.MouseEnter

        ' Hint handler for picture box 95, covering orders 3 and 4.
        If Global_Storage.WorkOrderNumber = 3 Then

            ' Under order 3 this plot reads Block5 through only two stages, backhoe and then
            ' landscaping. It skips the mixer and level steps used by most other order-3 plots
            ' here.
            If Block5_ConstructionStage = 0 Then
                pb_Block_95.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block5_ConstructionStage = 1 Then
                pb_Block_95.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

            'WO4
        ElseIf Global_Storage.WorkOrderNumber = 4 Then

            ' Order 4 reads Block50 through the three-stage foundation list.
            If Block50_ConstructionStage = 0 Then
                pb_Block_95.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block50_ConstructionStage = 1 Then
                pb_Block_95.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block50_ConstructionStage = 2 Then
                pb_Block_95.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

        End If

    End Sub

    'WO4
    Private Sub pb_Block_96_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pb_Block_96.MouseEnter

        ' Hint handler for picture box 96, covering orders 4 and 6.
        If Global_Storage.WorkOrderNumber = 4 Then

            If Block51_ConstructionStage = 0 Then
                pb_Block_96.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block51_ConstructionStage = 1 Then
                pb_Block_96.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Mixer.png")

            ElseIf Block51_ConstructionStage = 2 Then
                pb_Block_96.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Level.png")

            End If

            'WO6
        ElseIf Global_Storage.WorkOrderNumber = 6 Then

            ' Order 6 reads Block15, the counter box 86 reads under order 5. Stage 0 shows the
            ' backhoe here but the tractor there.
            If Block15_ConstructionStage = 0 Then
                pb_Block_96.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Backhoe.png")

            ElseIf Block15_ConstructionStage = 1 Then
                pb_Block_96.BackgroundImage = Image.FromFile("Images/Mouse_Over/Use_Landscaping.png")

            End If

        End If

    End Sub

#End Region

End Class

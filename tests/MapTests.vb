''' <summary>
''' Exercises the work-order map and its code screen through simulated clicks, pointer moves and
''' timer ticks, each test running inside Play. MapAt opens the map for a given order and hands back
''' the Global_Storage that the test later inspects. The Plots table drives the full-order theory:
''' every plot but the last is built before the screen change is checked. Other tests cover tool
''' selection, plots that need tools in turn, hover hints, the step to the next order and the
''' work-day countdown.
''' </summary>
Public Class MapTests

    ''' <summary>
    ''' The construction plots that WorkOrder1 to WorkOrder5 paint, in tile order.
    ''' </summary>
    Private Shared ReadOnly Plots As New Dictionary(Of Integer, Integer()) From {
        {1, {46, 50, 54, 58, 76, 80, 84, 88}},
        {2, {42, 43, 44, 57, 58, 59, 72, 73, 74, 75, 87, 88, 89, 102, 103, 104}},
        {3, {19, 38, 41, 53, 62, 63, 66, 67, 68, 69, 72, 73, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, 88, 89, 90,
             95, 97, 98, 99, 101, 113}},
        {4, {3, 28, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53, 54, 55,
             56, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 73, 74, 75, 77, 81, 83, 85, 89, 91, 92,
             93, 94, 95, 96, 97, 98, 99, 100, 101, 102, 103, 104, 105, 107, 111, 115, 119}},
        {5, {21, 36, 37, 42, 43, 47, 51, 57, 62, 63, 66, 72, 76, 77, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, 88, 89, 90,
             98}}}

    <Fact>
    Public Sub OneToolIsSelectedAtATimeAndASecondClickPutsItDown()
        Play(Sub()
                 Dim storage As Global_Storage = Nothing
                 Dim map = MapAt(1, storage)
                 Dim names = {"Backhoe", "Cement", "Crane", "DumpTruck", "Forklift", "Landscaping", "Level", "Mixer",
                              "Multi Meter", "Paint Brush", "Tape Measure", "Tractor"}
                 ' In the second round each tool is picked up again: choosing the next one put it down.
                 For round = 1 To 2
                     ' Tools and names are parallel by index, so names(i) is the label expected
                     ' when Tools(i) becomes the selected tool.
                     For i = 0 To Tools.Length - 1
                         Dim button = Tool(map, Tools(i))
                         Dim picture = button.BackgroundImage
                         Click(button)
                         Assert.Equal(names(i), map.lbl_Selected_Equipment.Text)
                         ' The button's picture is swapped on every click, so a changed image
                         ' marks the button as selected.
                         Assert.NotSame(picture, button.BackgroundImage)
                     Next
                 Next
                 ' Tractor is the last tool picked in round two, so clicking it again clears the
                 ' selection and leaves an empty label.
                 Click(Tool(map, "Tractor"))
                 Assert.Equal("", map.lbl_Selected_Equipment.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub AWrongToolLeavesAPlotAndTheRightToolsInTurnFinishIt()
        Play(Sub()
                 Dim storage As Global_Storage = Nothing
                 Dim map = MapAt(1, storage)
                 Dim plot = Tile(map, 46)
                 Dim picture = plot.BackgroundImage
                 ' Choosing Backhoe and then Landscaping leaves Landscaping selected, and that
                 ' tool does not fit plot 46's first step.
                 Click(Tool(map, "Backhoe"))
                 Click(Tool(map, "Landscaping"))
                 Click(plot)
                 Assert.Same(picture, plot.BackgroundImage)
                 Click(Tool(map, "Backhoe"))
                 Click(plot)
                 Assert.NotSame(picture, plot.BackgroundImage)
                 Assert.True(plot.Enabled)
                 ' The first right tool repaints the plot but keeps it enabled, and the progress
                 ' counter reads 1.
                 Assert.Equal(1, storage.BlockConstructionProgress)
                 Click(Tool(map, "Landscaping"))
                 Click(plot)
                 ' The second tool completes the plot and disables it, so it takes no further
                 ' clicks; progress reads 2.
                 Assert.False(plot.Enabled)
                 Assert.Equal(2, storage.BlockConstructionProgress)
             End Sub)
    End Sub

    <Fact>
    Public Sub InOrderThreeThePointerShowsAHintOnPlot41AndNotOnGrassTile40()
        Play(Sub()
                 Dim storage As Global_Storage = Nothing
                 Dim map = MapAt(3, storage)
                 ' Plot 41 appears in Plots(3) and tile 40 does not, which is why only 41 shows a
                 ' hint.
                 Dim plot = Tile(map, 41)
                 Dim picture = plot.BackgroundImage
                 MouseEnter(plot)
                 Dim hint = plot.BackgroundImage
                 Assert.NotSame(picture, hint)
                 ' The picture that the hint replaced is disposed: its size can no longer be read.
                 Assert.Throws(Of ArgumentException)(Function() picture.Width)
                 MouseLeave(plot)
                 Assert.NotSame(hint, plot.BackgroundImage)
                 Dim grass = Tile(map, 40)
                 picture = grass.BackgroundImage
                 MouseEnter(grass)
                 MouseLeave(grass)
                 ' The grass tile keeps the very same image object through enter and leave, so no
                 ' hint was swapped in.
                 Assert.Same(picture, grass.BackgroundImage)
             End Sub)
    End Sub

    <Theory>
    <InlineData(1, "Hard Hat")>
    <InlineData(2, "Building")>
    <InlineData(3, "Blue Print")>
    <InlineData(4, "Masonry")>
    <InlineData(5, "Union")>
    Public Sub TheLastPlotOfAnOrderOpensTheCodeScreenForTheNext(order As Integer, code As String)
        Play(Sub()
                 Dim storage As Global_Storage = Nothing
                 Dim map = MapAt(order, storage)
                 ' Take(Length - 1) builds every plot except the last; for order 1 that means
                 ' seven of its eight plots, leaving plot 88.
                 For Each plot In Plots(order).Take(Plots(order).Length - 1)
                     Build(map, plot)
                 Next
                 ' Until the last plot is done, the map stays open and no code screen is shown.
                 Assert.False(map.IsDisposed)
                 Assert.Null(Showing(Of Work_Order_Code_Form)())
                 Build(map, Plots(order).Last())
                 ' Finishing the last plot closes the map, opens the code screen, moves
                 ' WorkOrderNumber to order + 1 and leaves progress at 1.
                 Assert.True(map.IsDisposed)
                 Assert.Equal(code, Showing(Of Work_Order_Code_Form)().tb_Code.Text)
                 Assert.Equal(order + 1, storage.WorkOrderNumber)
                 Assert.Equal(1, storage.BlockConstructionProgress)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheCodeScreenLeadsToTheNextOrderOrBackToTheMenu()
        Play(Sub()
                 Dim storage As New Global_Storage With {.WorkOrderNumber = 2}
                 Dim codeScreen As New Work_Order_Code_Form(storage)
                 Click(codeScreen.btn_Next)
                 Assert.True(codeScreen.IsDisposed)
                 ' With WorkOrderNumber set to 2, the map that opens shows the order as two
                 ' digits, "02".
                 Assert.Equal("02", Showing(Of Work_Order_Map)().lbl_WorkOrder.Text)
                 codeScreen = New Work_Order_Code_Form(storage)
                 BackToMenu(codeScreen)
             End Sub)
    End Sub

    <Theory>
    <InlineData(1, 300)>
    <InlineData(2, 300)>
    <InlineData(3, 240)>
    <InlineData(4, 240)>
    <InlineData(5, 180)>
    <InlineData(6, 180)>
    Public Sub EachTickShowsTheCountdownAndLowersIt(order As Integer, start As Integer)
        Play(Sub()
                 Dim storage As Global_Storage = Nothing
                 Dim map = MapAt(order, storage)
                 Tick(map.WorkDayTimer)
                 ' The first tick shows the full starting value and each later tick shows one
                 ' less. Orders 1–2 start at 300, orders 3–4 at 240 and orders 5–6 at 180.
                 Assert.Equal(start.ToString(), map.lbl_Timer.Text)
                 Tick(map.WorkDayTimer)
                 Assert.Equal((start - 1).ToString(), map.lbl_Timer.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub AtZeroTheWorkDayEndsAndTheTimerStops()
        Play(Sub()
                 Dim storage As Global_Storage = Nothing
                 Dim map = MapAt(5, storage)
                 For count = 180 To 1 Step -1
                     Tick(map.WorkDayTimer)
                 Next
                 ' 180 ticks bring the label from 180 down to 1, and the timer is still running at
                 ' that point.
                 Assert.True(map.WorkDayTimer.Enabled)
                 ' "Times up" is a modal message box: a timer inside its loop closes it. The work-day
                 ' timer must already be stopped while the box is open, or it shows the box again.
                 Dim tickingBehindTheBox As Boolean? = Nothing
                 ' A Windows Forms timer fires on the message loop, so it still ticks while the
                 ' modal box runs its own loop.
                 Dim dismiss As New Timer With {.Interval = 200}
                 AddHandler dismiss.Tick, Sub()
                                              tickingBehindTheBox = map.WorkDayTimer.Enabled
                                              ' ToList takes a snapshot first, because closing a
                                              ' form changes Application.OpenForms during the
                                              ' loop. Every form other than the map is treated as
                                              ' the box.
                                              For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot map).ToList()
                                                  box.Close()
                                              Next
                                          End Sub
                 dismiss.Start()
                 ' This tick shows "0" and opens the modal box, and it does not return until the
                 ' dismiss timer closes the box.
                 Tick(map.WorkDayTimer)
                 dismiss.Stop()
                 Assert.Equal("0", map.lbl_Timer.Text)
                 ' The value stays Nothing if the dismiss timer never fired, and the assertion
                 ' fails in that case too.
                 Assert.False(tickingBehindTheBox)
                 Assert.False(map.WorkDayTimer.Enabled)
             End Sub)
    End Sub

End Class

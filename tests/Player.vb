Imports System.Reflection
Imports System.Threading

''' <summary>
''' Plays the game's real forms as a player would: each test runs on a thread of its own, as the
''' game runs on one, and the designer's controls get the events that a pointer raises.
''' </summary>
Friend Module Player

    Friend ReadOnly Tools As String() = {"Backhoe", "Cement", "Crane", "DumpTruck", "Forklift", "Landscaping",
                                         "Level", "Mixer", "Multi_Meter", "PaintBrush", "Tape_Measure", "Tractor"}

    ''' <summary>
    ''' Runs the steps on a new thread and closes every form still open when they end.
    ''' </summary>
    Sub Play(steps As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         steps()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
                                             openForm.Close()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Sub Click(control As Control)
        Raise(control, "OnClick")
    End Sub

    Sub MouseEnter(control As Control)
        Raise(control, "OnMouseEnter")
    End Sub

    Sub MouseLeave(control As Control)
        Raise(control, "OnMouseLeave")
    End Sub

    Sub Tick(timer As System.Windows.Forms.Timer)
        GetType(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(timer, {EventArgs.Empty})
    End Sub

    Private Sub Raise(control As Control, handler As String)
        GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Function Showing(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    ''' <summary>
    ''' Clicks a screen's Main Menu button: the menu shows again and the screen closes.
    ''' </summary>
    Sub BackToMenu(screen As Form)
        Click(screen.Controls("btn_Main_Menu"))
        Xunit.Assert.True(screen.IsDisposed)
        Xunit.Assert.NotNull(Showing(Of Main_Menu_Form)())
    End Sub

    Function Tile(map As Work_Order_Map, number As Integer) As PictureBox
        Return CType(map.Controls("pb_Block_" & number), PictureBox)
    End Function

    Function Tool(map As Work_Order_Map, name As String) As PictureBox
        Return CType(map.Controls("btn_" & name), PictureBox)
    End Function

    ''' <summary>
    ''' Opens the map at a work order as the code screens do: storage handed to the constructor.
    ''' </summary>
    Function MapAt(order As Integer, ByRef storage As Global_Storage) As Work_Order_Map
        storage = New Global_Storage With {.WorkOrderNumber = order}
        Return New Work_Order_Map(storage)
    End Function

    ''' <summary>
    ''' Builds a plot by trying the tools in turn until it is finished (disabled), as a player who
    ''' does not know the order would; a wrong tool leaves the plot as it is.
    ''' </summary>
    Sub Build(map As Work_Order_Map, plot As Integer)
        Dim target = Tile(map, plot)
        For attempt = 0 To Tools.Length * 10
            If Not target.Enabled Then Return
            Click(Tool(map, Tools(attempt Mod Tools.Length)))
            Click(target)
        Next
        Throw New Xunit.Sdk.XunitException("plot " & plot & " was not finished")
    End Sub

End Module

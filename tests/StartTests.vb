' Turns off parallel test runs so that no two Play threads share Application.OpenForms. The test
' starts the real application object and drives it with a timer until two snapshots of the open
' forms are taken.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub TheGameOpensOnTheMenuAndStaysUpAfterTheMenuCloses()
        ' Filled on Play's worker thread and read only after Play has joined it.
        Dim firstForms As New List(Of Form)
        Dim formsAfterNewGame As New List(Of Form)
        Play(Sub()
                 Dim game As New Global.Block_Builder_2.My.MyApplication()
                 ' Started before Run, so its ticks are handled once Run's message loop is going.
                 Dim steps As New Timer With {.Interval = 200}
                 Dim stepNumber = 0
                 AddHandler steps.Tick, Sub()
                                            stepNumber += 1
                                            ' Step 1 records the startup forms and clicks New
                                            ' Game; step 2, one interval later, records what is
                                            ' left open after the menu has closed.
                                            If stepNumber = 1 Then
                                                firstForms.AddRange(Application.OpenForms.Cast(Of Form))
                                                Click(Showing(Of Main_Menu_Form)().btn_New_Game)
                                            ElseIf stepNumber = 2 Then
                                                formsAfterNewGame.AddRange(Application.OpenForms.Cast(Of Form))
                                            End If
                                            If stepNumber >= 2 Then
                                                ' Closing every form lets Run return so the worker
                                                ' thread can end and Play's Join can finish.
                                                steps.Stop()
                                                For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
                                                    openForm.Close()
                                                Next
                                            End If
                                        End Sub
                 steps.Start()
                 game.Run(New String() {})
             End Sub)
        ' Single fails unless exactly one form was open at that moment.
        Assert.IsType(Of Main_Menu_Form)(Assert.Single(firstForms))
        Assert.IsType(Of Work_Order_Map)(Assert.Single(formsAfterNewGame))
    End Sub

End Class

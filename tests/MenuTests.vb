Public Class MenuTests

    <Fact>
    Public Sub NewGameOpensTheMapAtOrderOneAndClosesTheMenu()
        Play(Sub()
                 Dim menu As New Main_Menu_Form()
                 menu.Show()
                 Click(menu.btn_New_Game)
                 Dim map = Showing(Of Work_Order_Map)()
                 Assert.NotNull(map)
                 Assert.True(menu.IsDisposed)
                 Assert.Equal("01", map.lbl_WorderOrder.Text)
                 Tick(map.WorkDayTimer)
                 Assert.Equal("300", map.lbl_Timer.Text)
             End Sub)
    End Sub

End Class

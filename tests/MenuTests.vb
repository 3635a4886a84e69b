''' <summary>
''' Tests the main menu through the Player helpers. Each test runs inside Play, opens a shown menu,
''' and raises clicks or pointer events on the designer's controls. It then finds the resulting
''' window with Showing and checks its controls. The tests expect a menu button that opens another
''' screen to dispose the menu, and a screen's Main Menu button to bring the menu back, which
''' BackToMenu checks.
''' </summary>
Public Class MenuTests

    ''' <summary>
    ''' Showing the form puts it in Application.OpenForms, which Showing depends on. Any form still
    ''' open when the test ends is closed by Play.
    ''' </summary>
    Private Shared Function OpenMenu() As Main_Menu_Form
        Dim menu As New Main_Menu_Form()
        menu.Show()
        Return menu
    End Function

    <Fact>
    Public Sub NewGameOpensTheMapAtOrderOneAndClosesTheMenu()
        Play(Sub()
                 Dim menu = OpenMenu()
                 Click(menu.btn_New_Game)
                 ' Showing returns Nothing when no map is open and throws if more than one is, so
                 ' this also proves exactly one map opened.
                 Dim map = Showing(Of Work_Order_Map)()
                 Assert.NotNull(map)
                 Assert.True(menu.IsDisposed)
                 Assert.Equal("01", map.lbl_WorkOrder.Text)
                 ' Tick calls the timer's OnTick directly, so one countdown step is checked
                 ' without waiting for the timer's interval.
                 Tick(map.WorkDayTimer)
                 Assert.Equal("300", map.lbl_Timer.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub PointingAtAMenuButtonShowsItsTwoConesAndLeavingHidesThem()
        Play(Sub()
                 Dim menu = OpenMenu()
                 ' In each row, element 0 is the button and the other two are its cones, which
                 ' Skip(1) picks out.
                 Dim rows = {New Control() {menu.btn_New_Game, menu.pb_Cone1, menu.pb_Cone1_1},
                             New Control() {menu.btn_Enter_Password, menu.pb_Cone2, menu.pb_Cone2_2},
                             New Control() {menu.btn_Sandbox, menu.pb_Cone3, menu.pb_Cone3_3},
                             New Control() {menu.btn_Fun_Facts, menu.pb_Cone4, menu.pb_Cone4_4},
                             New Control() {menu.btn_Visit_Website, menu.pb_Cone5, menu.pb_Cone5_5},
                             New Control() {menu.btn_Credits, menu.pb_Cone6, menu.pb_Cone6_6}}
                 For Each row In rows
                     Dim cones = row.Skip(1).ToArray()
                     MouseEnter(row(0))
                     Assert.All(cones, Sub(cone) Assert.True(cone.Visible AndAlso cone.BackgroundImage IsNot Nothing))
                     MouseLeave(row(0))
                     ' Fails if a cone is still visible or still has an image, so leaving must
                     ' both hide the cone and clear its image.
                     Assert.All(cones, Sub(cone) Assert.False(cone.Visible OrElse cone.BackgroundImage IsNot Nothing))
                     ' Entering again proves that leaving does not stop the cones from showing a
                     ' second time.
                     MouseEnter(row(0))
                     Assert.All(cones, Sub(cone) Assert.True(cone.Visible))
                 Next
             End Sub)
    End Sub

    ''' <summary>
    ''' Only these two spellings of each code are listed as accepted; the mixed case "Hard hat" is
    ''' rejected in the wrong-password test.
    ''' </summary>
    <Theory>
    <InlineData("Hard Hat", "02")>
    <InlineData("hard hat", "02")>
    <InlineData("Building", "03")>
    <InlineData("building", "03")>
    <InlineData("Blue Print", "04")>
    <InlineData("blue print", "04")>
    <InlineData("Masonry", "05")>
    <InlineData("masonry", "05")>
    <InlineData("Union", "06")>
    <InlineData("union", "06")>
    Public Sub EachPasswordOpensTheMapAtItsOrder(code As String, order As String)
        Play(Sub()
                 Click(OpenMenu().btn_Enter_Password)
                 Dim screen = Showing(Of Enter_Code_Form)()
                 screen.tb_Password.Text = code
                 Click(screen.btn_Submit)
                 Assert.True(screen.IsDisposed)
                 Assert.Equal(order, Showing(Of Work_Order_Map)().lbl_WorkOrder.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub AWrongPasswordOpensNothingAndMainMenuGoesBack()
        Play(Sub()
                 Click(OpenMenu().btn_Enter_Password)
                 Dim screen = Showing(Of Enter_Code_Form)()
                 ' The same screen is reused for both attempts, so a failed submit must leave it
                 ' open and usable, and no map may appear.
                 For Each code In {"", "Hard hat"}
                     screen.tb_Password.Text = code
                     Click(screen.btn_Submit)
                     Assert.False(screen.IsDisposed)
                     Assert.Null(Showing(Of Work_Order_Map)())
                 Next
                 ' The Main Menu button must still work after failed attempts.
                 BackToMenu(screen)
             End Sub)
    End Sub

    <Fact>
    Public Sub SandboxOpensItsWindowAndClosesTheMenu()
        Play(Sub()
                 Dim menu = OpenMenu()
                 Click(menu.btn_Sandbox)
                 Assert.NotNull(Showing(Of Sandbox_Form)())
                 Assert.True(menu.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub FunFactsGoThroughSevenFactsAndWrap()
        Play(Sub()
                 Dim menu = OpenMenu()
                 Click(menu.btn_Fun_Facts)
                 Assert.True(menu.IsDisposed)
                 Dim screen = Showing(Of Fun_Facts_Form)()
                 ' Eight checks over seven facts: the last 1 proves that clicking Next after fact
                 ' 7 wraps back to fact 1.
                 For Each fact In {1, 2, 3, 4, 5, 6, 7, 1}
                     Assert.StartsWith("Fact " & fact & ":", screen.tb_Facts.Text)
                     Assert.StartsWith("Source:", screen.tb_Source.Text)
                     Click(screen.btn_Next_Fact)
                 Next
                 BackToMenu(screen)
             End Sub)
    End Sub

    <Fact>
    Public Sub CreditsGoThroughNineEntriesAndWrap()
        Play(Sub()
                 Dim menu = OpenMenu()
                 Click(menu.btn_Credits)
                 Assert.True(menu.IsDisposed)
                 Dim screen = Showing(Of Credits_Form)()
                 ' The tenth title repeats the first to prove the list wraps after nine; titles
                 ' must match the text exactly, spelling included.
                 For Each title In {"Created by", "Programing by", "Art by", "Sound FX by", "Copyright by", "Level Designer by",
                                    "GUI Designer by", "Marketing by", "Sales by", "Created by"}
                     Assert.Equal(title, screen.tb_Title.Text)
                     Click(screen.btn_Next)
                 Next
                 BackToMenu(screen)
             End Sub)
    End Sub

End Class

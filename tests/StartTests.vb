''' <summary>The program starts as Sub Main starts it and ends from its menu; the input sections open and close.</summary>
Public Class StartTests
    <Fact>
    Public Sub MainOpensTheWindowWithMenuAndTabsAndExitEndsIt()
        Ui.Run(Sub()
                   Dim menus As New List(Of String)
                   Dim tabs As Integer
                   Using d As New Dialogs()
                       ' The handler is registered before Main is called, and Main's window is
                       ' ended from inside it, so the menu texts and tab count must be captured
                       ' here while the form still exists.
                       d.Answer(Of SmartDeviceProject1.Form1)(Sub(f)
                                                                  For Each m As MenuItem In f.Menu.MenuItems
                                                                      menus.Add(m.Text)
                                                                  Next
                                                                  tabs = f.TabControl1.TabPages.Count
                                                                  ' Clicking MenuItem2 is the exit path the test
                                                                  ' depends on for Main to return.
                                                                  f.MenuItem2.PerformClick()
                                                              End Sub)
                       SmartDeviceProject1.Form1.Main()
                   End Using
                   Assert.Equal({"Projekt", "Berechnen"}, menus.ToArray())
                   Assert.Equal(8, tabs)
               End Sub)
    End Sub

    <Fact>
    Public Sub SectionToggleOpensOneListAndClosesTheOpenOne()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' The collapsed size of this list is the baseline that every later collapsed
                   ' list is compared against exactly.
                   Dim small As Size = f.List_Pumpe.Size
                   Ui.ClickHeader(f.List_Pumpe)
                   Assert.True(f.List_Pumpe.Height > small.Height)
                   Assert.True(f.Cmb_Heizk.Visible)
                   ' Opening a second section must shrink the first back to the baseline and hide
                   ' its input, such as Cmb_Heizk.
                   Ui.ClickHeader(f.List_pers)
                   Assert.Equal(small, f.List_Pumpe.Size)
                   Assert.True(f.List_pers.Height > small.Height)
                   Assert.True(f.Txt_pers_vorname.Visible)
                   Assert.False(f.Cmb_Heizk.Visible)
                   ' Clicking the open section's header again closes it, leaving no section open.
                   Ui.ClickHeader(f.List_pers)
                   Assert.Equal(small, f.List_pers.Size)
                   Assert.False(f.Txt_pers_vorname.Visible)
               End Sub)
    End Sub
End Class

' Both tests show a main window, one at a time: WinForms under Mono is kept to one test class.
Public Class frmMainTests

    ''' <summary>
    ''' Checks that frmMain is the program's entry form, is an MDI container, has a Skins menu of
    ''' five items, a 64 by 64 background image and an icon resource.
    ''' </summary>
    <Fact>
    Public Sub StartsAsMdiMainWindowWithSkinsMenuAndResources()
        Assert.Same(GetType(frmMain), GetType(frmMain).Assembly.EntryPoint.DeclaringType)
        Using Main As New frmMain
            Main.Show()
            Assert.True(Main.IsMdiContainer)
            Dim Skins As MenuItem = Main.Menu.MenuItems(0)
            Assert.Equal("Skins", Skins.Text)
            ' Entries captioned "-" are filtered out before comparing, so only the five Skins
            ' captions are checked, in order.
            Assert.Equal({"Skins1", "Skins2", "Skins3", "Skins4", "Skins5"},
                         Skins.MenuItems.Cast(Of MenuItem).Select(Function(Item) Item.Text).Where(Function(Text) Text <> "-"))
            Assert.Equal(New Drawing.Size(64, 64), Main.BackgroundImage.Size)
            Assert.NotNull(New ComponentModel.ComponentResourceManager(GetType(frmMain)).GetObject("$this.Icon"))
        End Using
    End Sub

    ''' <summary>
    ''' Each case ties a menu index to the form type it opens and that form's caption; for example,
    ''' index 3 opens a Form3 captioned "Skins2".
    ''' </summary>
    <Theory>
    <InlineData(1, GetType(frmSkins1), "Skins1")>
    <InlineData(3, GetType(Form3), "Skins2")>
    <InlineData(5, GetType(Form4), "Skins3")>
    <InlineData(7, GetType(frmSkins4), "Skins4")>
    <InlineData(9, GetType(frmSkins5), "Skins5")>
    Public Sub EachSkinsItemOpensANewSampleWindowInsideOnEveryClick(Index As Integer, Sample As Type, Caption As String)
        Using Main As New frmMain
            Main.Show()
            Main.Menu.MenuItems(0).MenuItems(Index).PerformClick()
            ' A second click on the same item must add another child, so each click creates a new
            ' window rather than reusing one.
            Main.Menu.MenuItems(0).MenuItems(Index).PerformClick()
            Assert.Equal(2, Main.MdiChildren.Length)
            Assert.NotSame(Main.MdiChildren(0), Main.MdiChildren(1))
            ' Every child must be the expected type, carry the expected caption and be visible.
            For Each Child As Form In Main.MdiChildren
                Assert.IsType(Sample, Child)
                Assert.Equal(Caption, Child.Text)
                Assert.True(Child.Visible)
            Next
        End Using
    End Sub

End Class

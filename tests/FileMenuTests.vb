Imports KadGen.WinFormSupport
Imports TestApp

Public Class FileMenuTests

    ''' <summary>
    ''' Shows the form before reading MainMenuStrip, and assumes its first top-level item is the
    ''' File menu; the cast throws if that item is not a ToolStripMenuItem.
    ''' </summary>
    Private Shared Function FileMenu(ByVal form As Form1) As ToolStripMenuItem
        form.Show()
        Return CType(form.MainMenuStrip.Items(0), ToolStripMenuItem)
    End Function

    <Fact>
    Public Sub OpeningFileShowsOnlyTheStandardItems()
        Using form As New Form1()
            Dim file = FileMenu(form)
            ' Opening the drop-down runs SpecialMenuItem.OnDropDownShow, and since no Shift key is
            ' held, only standard items that are not AlwaysHidden become visible.
            file.ShowDropDown()
            Assert.True(file.DropDownItems("saveMenuItem").Available)
            Assert.Equal("&Save", file.DropDownItems("saveMenuItem").Text)
            Assert.Equal("&Open", file.DropDownItems("openMenuItem").Text)
            For Each name In {"newMenuItem", "openMenuItem", "nonStandardMenuItem1", "nonStandardMenuItem2", "nonStandardMenuItem3", "exitMenuItem"}
                Assert.False(file.DropDownItems(name).Available, name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AlwaysHiddenWinsOverStandard()
        Using form As New Form1()
            Dim file = FileMenu(form)
            ' Set before ShowDropDown because visibility is recomputed only when the drop-down
            ' opens.
            CType(file.DropDownItems("saveMenuItem"), SpecialMenuItem).AlwaysHidden = True
            file.ShowDropDown()
            Assert.False(file.DropDownItems("saveMenuItem").Available)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Using form As New Form1()
            ' PerformClick raises Click without opening the menu; closing a shown modeless form
            ' disposes it, which IsDisposed checks.
            FileMenu(form).DropDownItems("exitMenuItem").PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

End Class

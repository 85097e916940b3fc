''' <summary>
''' Checks that the main window's menu items and link labels open, close or bring forward the right
''' forms. Menu items are fired with PerformClick and labels through ClickOn, so the forms' own
''' handlers run. New windows are found in Application.OpenForms by exact title, which counts only
''' shown forms, so tests that look for them show the main window first.
''' </summary>
Public Class MenuAndLinkTests
    Private Shared Function OpenFormsTitled(ByVal title As String) As Form()
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = title).ToArray()
    End Function

    <Fact>
    Public Sub QuitMenuAndQuitLinkCloseTheMainWindow()
        ' This window is not wrapped in Using, since the quit action itself must dispose the shown
        ' window.
        Dim byMenu As New dotbabya
        byMenu.Show()
        byMenu.Menu.MenuItems(0).MenuItems(0).PerformClick()
        Assert.True(byMenu.IsDisposed)

        Dim byLink As New dotbabya
        byLink.Show()
        ClickOn(Find(byLink, "LinkLabel1"))
        Assert.True(byLink.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutMenuOpensTheAboutDialogAndItsOkButtonClosesIt()
        Using main As New dotbabya
            main.Show()
            main.Menu.MenuItems(2).MenuItems(0).PerformClick()
            Dim about = Assert.Single(OpenFormsTitled("About .Dalrevex"))
            Assert.IsType(Of Form1)(about)
            CType(Find(about, "Button1"), Button).PerformClick()
            Assert.True(about.IsDisposed)
            Assert.Empty(OpenFormsTitled("About .Dalrevex"))
        End Using
    End Sub

    <Fact>
    Public Sub DalrevexMenuPutsEachPageInFront()
        Using main As New dotbabya
            Dim pages = CType(Find(main, "TabControl1"), TabControl)
            Dim items = main.Menu.MenuItems(1).MenuItems
            ' The second entry's page sits one submenu deeper, and the array order matches pages 1
            ' to 5.
            Dim clicks = New MenuItem() {items(0), items(1).MenuItems(0), items(2), items(3), items(4)}
            For page = 1 To 5
                ' Resetting to page 0 each round means a click that did nothing fails the assert.
                pages.SelectedIndex = 0
                clicks(page - 1).PerformClick()
                Assert.Equal(page, pages.SelectedIndex)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PresenterLinkOpensANewHelpWindowEachClickAndReturnClosesIt()
        Using main As New dotbabya
            main.Show()
            ClickOn(Find(main, "LinkLabel9"))
            ClickOn(Find(main, "LinkLabel9"))
            Dim windows = OpenFormsTitled("Dalrevex Presenter Help")
            ' Two windows show that each click makes a new form rather than reusing one.
            Assert.Equal(2, windows.Length)
            Assert.All(windows, Sub(w) Assert.IsType(Of frmpresenterhelp)(w))
            For Each help In windows
                ClickOn(Find(help, "Label1"))
                Assert.True(help.IsDisposed)
            Next
            Assert.Empty(OpenFormsTitled("Dalrevex Presenter Help"))
            Assert.False(main.IsDisposed)
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub WebLinkHandsItsAddressToProcessStart()
        Using main As New dotbabya
            ' The handler passes its address to Process.Start, which fails here; the stack trace
            ' of the wrapped Win32Exception proves the call came from LinkLabel2_LinkClicked.
            Dim failure = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() ClickOn(Find(main, "LinkLabel2")))
            Dim refused = Assert.IsType(Of ComponentModel.Win32Exception)(failure.InnerException)
            Assert.Contains("System.Diagnostics.Process.Start", refused.StackTrace)
            Assert.Contains("dotbabya.LinkLabel2_LinkClicked", refused.StackTrace)
        End Using
    End Sub
End Class

' Mono's Windows Forms does not bear forms built on several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers that drive the forms through the same members a user's action reaches, so tests exercise
''' the real handlers.
''' </summary>
Public Module UserActions
    ''' <summary>Finds a control by name anywhere on the form, as a caller can.</summary>
    Public Function Find(ByVal form As Form, ByVal name As String) As Control
        ' Searches nested containers such as tab pages too; with no match the index throws, and
        ' with several matches the first is taken.
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Clicks a Label or LinkLabel through its own protected OnClick / OnLinkClicked.</summary>
    Public Sub ClickOn(ByVal control As Control)
        ' OnClick and OnLinkClicked are protected, so they are reached by reflection; an exception
        ' from a handler comes back wrapped in TargetInvocationException.
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        If TypeOf control Is LinkLabel Then
            Dim link = CType(control, LinkLabel)
            ' Raising the event with the first link runs the LinkClicked handlers, as a user's
            ' click on that link would.
            GetType(LinkLabel).GetMethod("OnLinkClicked", flags).Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Else
            GetType(Control).GetMethod("OnClick", flags).Invoke(control, New Object() {EventArgs.Empty})
        End If
    End Sub
End Module

Public Class MainWindowTests
    <Fact>
    Public Sub MainWindowAndAboutDialogBuildFromTheirOwnResources()
        Using main As New dotbabya, about As New Form1
            Assert.Equal(".Dalrevex", main.Text)
            Dim pages = CType(Find(main, "TabControl1"), TabControl).TabPages.Cast(Of TabPage).Select(Function(p) p.Text)
            Assert.Equal(New String() {".Dalrevex Information", ".Dalrevex Web Services", "Dalrevex System information", "Help and Tutorials", "Configuration", "Dalrevex Software Update"}, pages)
            ' PictureBox1 through PictureBox7 must each have loaded its image.
            For i = 1 To 7
                Assert.NotNull(CType(Find(main, "PictureBox" & i), PictureBox).Image)
            Next
            Assert.NotNull(main.Icon)
            Assert.NotNull(about.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub AboutHelpViewerBringsUpTheHelpPageWithItsAboutTab()
        Using main As New dotbabya
            Dim pages = CType(Find(main, "TabControl1"), TabControl)
            Dim help = CType(Find(main, "TabControl2"), TabControl)
            ' Both tab controls start away from the expected indexes, so the asserts show that the
            ' menu item moved them.
            pages.SelectedIndex = 1
            help.SelectedIndex = 2
            main.Menu.MenuItems(2).MenuItems(1).PerformClick()
            Assert.Equal(3, pages.SelectedIndex)
            Assert.Equal(0, help.SelectedIndex)

            help.SelectedIndex = 4
            ClickOn(Find(main, "Label13"))
            Assert.Equal(0, help.SelectedIndex)
        End Using
    End Sub
End Class

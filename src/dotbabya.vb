' Main window that starts the program and handles its menu, label and link clicks. Menu items
' switch the outer TabControl1, and sometimes the inner TabControl2, to fixed zero-based pages.
' Some labels and links pass a web address to the shell, and others open a new help or about
' window. Closing this form ends the program, because Main runs it through Application.Run.
Option Explicit On 

Public Class dotbabya
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread. Application.Run blocks
    ''' until this form closes.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New dotbabya)
    End Sub

    Public Sub New()
        ' The base form is built first so that InitializeComponent can add its controls to it.
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub dotbabya_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' This is the form passed to Application.Run, so closing it ends the message loop and the
        ' program.
        Me.Close()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Takes the same exit path as LinkLabel1.
        Me.Close()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' Show is non-modal and returns at once, so each click opens another copy of the window.
        Dim frmaboutbabya As New Form1
        frmaboutbabya.Show()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Menu-to-page map (zero-based): MenuItem6 goes to 1, MenuItem8 to 2, MenuItem9 and
        ' MenuItem11 to 3, MenuItem10 to 4, and MenuItem12 to 5.
        Me.TabControl1.SelectedIndex = 1
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' Process.Start hands the address string to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("http://mail.product-portal.example")
    End Sub

    Private Sub EventLog1_EntryWritten(ByVal sender As Object, ByVal e As System.Diagnostics.EntryWrittenEventArgs)

    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        ' Outer page 3 is selected first, then the inner control is reset to its first page, so
        ' this item always lands on the same sub-page.
        Me.TabControl1.SelectedIndex = 3
        Me.TabControl2.SelectedIndex = 0

    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Me.TabControl1.SelectedIndex = 2
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Me.TabControl1.SelectedIndex = 3
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Me.TabControl1.SelectedIndex = 4
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        ' Only the inner control moves. The outer page stays as it is.
        Me.TabControl2.SelectedIndex = 0


    End Sub

    Private Sub TabPage13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage13.Click

    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Me.TabControl1.SelectedIndex = 5
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' Passes the address to the shell, as Label6 does.
        System.Diagnostics.Process.Start("http://www.tinyurl.com")
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Same shell launch, with another address.
        System.Diagnostics.Process.Start("http://www.members-group.example")
    End Sub

    Private Sub LinkLabel31_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        ' LinkLabel30, 31, 32 and 9 share this body, and each click creates a separate help
        ' window.
        Dim frmhelp As New frmpresenterhelp
        frmhelp.Show()
    End Sub

    Private Sub LinkLabel30_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        Dim frmhelp As New frmpresenterhelp
        frmhelp.Show()
    End Sub

    Private Sub LinkLabel32_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        Dim frmhelp As New frmpresenterhelp
        frmhelp.Show()
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        ' LinkLabel17, 2 and 29 all open this same address.
        System.Diagnostics.Process.Start("http://www.product-portal.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.product-portal.example")
    End Sub

    Private Sub LinkLabel29_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        System.Diagnostics.Process.Start("http://www.product-portal.example")
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        ' Same help-window behaviour as LinkLabel31.
        Dim frmhelp As New frmpresenterhelp
        frmhelp.Show()
    End Sub

End Class

Public Class frmpresenterhelp
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form-Designer generierter Code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Label1 sits on the form below TabControl1, so it stays visible whichever tab is selected.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.Close()

    End Sub
End Class

Public Class errorscrean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Only closes this notice; it starts nothing and changes no files.
    ''' </summary>
    Private Sub errorok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles errorok.Click
        Me.Close()
    End Sub

End Class

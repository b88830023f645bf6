''' <summary>
''' About box whose button closes the form and whose link label starts Internet Explorer with a
''' mailto address and then closes the form.
''' </summary>
Public Class mnuAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub aboutitem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The mailto address goes to iexplore.exe as a command-line argument, and the form closes
        ' without waiting for that process.
        Process.Start("iexplore.exe", "mailto:contact@launcher.example")
        Me.Close()
    End Sub
End Class

''' <summary>
''' Takes a level name typed by the user and starts either jasp.exe or jamp.exe with a +devmap
''' argument built from it, then closes. Both launch buttons build the argument the same way, and
''' the return button closes without starting anything.
''' </summary>
Public Class userlvlvb

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub userlvlvb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub lvlstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvlstart.Click
        Dim arguments As String
        ' Quotes and plus signs are removed so the name can neither end the quoted value early nor
        ' start another + option, so typing my"map+x gives +devmap "mymapx".
        arguments = "+devmap """ & levelname.Text.Replace("""", "").Replace("+", "") & """"
        Process.Start("jasp.exe", arguments)
        Me.Close()
    End Sub

    Public Sub levelname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles levelname.TextChanged

    End Sub

    Private Sub lvllaunchreturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvllaunchreturn.Click
        Me.Close()
    End Sub

    Private Sub mplayerlaunch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mplayerlaunch.Click
        Dim arguments As String
        arguments = "+devmap """ & levelname.Text.Replace("""", "").Replace("+", "") & """"
        ' Same argument as the single-player button, passed to jamp.exe instead of jasp.exe.
        Process.Start("jamp.exe", arguments)
        Me.Close()
    End Sub
End Class

''' <summary>
''' Starts one of two game executables with a profile folder passed as its fs_game setting, then
''' closes this form. The cfg buttons start jasp.exe and the mpcfg buttons start jamp.exe, each set
''' using profiles player1 to player4. Each handler is self-contained, and no state is shared
''' between them.
''' </summary>
Public Class cfgfile

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closes the form without starting anything.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub cfg1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfg1.Click
        ' The argument is a single "+set" command setting fs_game to this profile's folder. If
        ' Start throws, Close is never reached and the form stays open.
        System.Diagnostics.Process.Start("jasp.exe", "+set fs_game \profiles\player1")
        Me.Close()
    End Sub

    Private Sub cfg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfg2.Click
        System.Diagnostics.Process.Start("jasp.exe", "+set fs_game \profiles\player2")
        Me.Close()
    End Sub

    Private Sub cfg3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfg3.Click
        System.Diagnostics.Process.Start("jasp.exe", "+set fs_game \profiles\player3")
        Me.Close()
    End Sub

    Private Sub cfg4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cfg4.Click
        System.Diagnostics.Process.Start("jasp.exe", "+set fs_game \profiles\player4")
        Me.Close()
    End Sub

    Private Sub mpcfg1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mpcfg1.Click
        ' Same four profile folders as the cfg handlers, but started with jamp.exe instead.
        System.Diagnostics.Process.Start("jamp.exe", "+set fs_game \profiles\player1")
        Me.Close()
    End Sub

    Private Sub mpcfg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mpcfg2.Click
        System.Diagnostics.Process.Start("jamp.exe", "+set fs_game \profiles\player2")
        Me.Close()
    End Sub

    Private Sub mpcfg3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mpcfg3.Click
        System.Diagnostics.Process.Start("jamp.exe", "+set fs_game \profiles\player3")
        Me.Close()
    End Sub

    Private Sub mpcfg4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mpcfg4.Click
        System.Diagnostics.Process.Start("jamp.exe", "+set fs_game \profiles\player4")
        Me.Close()
    End Sub
End Class

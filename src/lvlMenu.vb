''' <summary>
''' A map picker: each map button's Click handler starts jasp.exe with the argument string "+devmap
''' " followed by one map name, then closes this form. The handlers share no state, and the class
''' declares no fields, so every click is handled independently. The process is started and then
''' left alone: it is not waited on or tracked, and it keeps running after the menu is gone. The
''' exit button closes the form without launching anything.
''' </summary>
Public Class lvlMenu

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Unlike the map buttons, this closes the menu without starting jasp.exe.
    ''' </summary>
    Private Sub lvlexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvlexit.Click
        Me.Close()
    End Sub
    Private Sub yavin1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yavin1.Click
        ' The file name is not a full path, so it is resolved when the process starts. If it
        ' cannot be found, Process.Start throws. Because Me.Close comes after this call, the menu
        ' then stays open.
        System.Diagnostics.Process.Start("jasp.exe", "+devmap yavin1")
        ' Start returns as soon as the process is created and does not wait for it to exit, so the
        ' menu closes right away.
        Me.Close()
    End Sub

    Private Sub yavin1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yavin1b.Click
        ' The arguments form one string, so this click runs the command line jasp.exe +devmap
        ' yavin1b. In every handler in this class, the map name matches the button's control name.
        System.Diagnostics.Process.Start("jasp.exe", "+devmap yavin1b")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every handler follows this same two-step pattern. To add a map, copy a handler, point its
    ''' Handles clause at the new button, and change the name after +devmap.
    ''' </summary>
    Private Sub academy1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles academy1.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap academy1")
        Me.Close()
    End Sub

    Private Sub yavin2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yavin2.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap yavin2")
        Me.Close()
    End Sub

    Private Sub t1_danger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1_danger.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t1_danger")
        Me.Close()
    End Sub

    Private Sub t1_fatal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1_fatal.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t1_fatal")
        Me.Close()
    End Sub

    Private Sub t1_inter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1_inter.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t1_inter")
        Me.Close()
    End Sub

    Private Sub t1_rail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1_rail.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t1_rail")
        Me.Close()
    End Sub

    Private Sub t1_sour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1_sour.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t1_sour")
        Me.Close()
    End Sub

    Private Sub t1_surprise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1_surprise.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t1_surprise")
        Me.Close()
    End Sub

    Private Sub academy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles academy2.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap academy2")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Process object returned by Start is discarded, so the menu keeps no handle it could
    ''' later use to check or stop the game.
    ''' </summary>
    Private Sub hoth2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hoth2.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap hoth2")
        Me.Close()
    End Sub

    Private Sub hoth3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hoth3.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap hoth3")
        Me.Close()
    End Sub

    Private Sub academy3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles academy3.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap academy3")
        Me.Close()
    End Sub

    Private Sub t2_dpred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t2_dpred.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t2_dpred")
        Me.Close()
    End Sub

    Private Sub t2_rancor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t2_rancor.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t2_rancor")
        Me.Close()
    End Sub

    Private Sub t2_rogue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t2_rogue.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t2_rogue")
        Me.Close()
    End Sub

    Private Sub t2_trip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t2_trip.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t2_trip")
        Me.Close()
    End Sub

    Private Sub t2_wedge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t2_wedge.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t2_wedge")
        Me.Close()
    End Sub

    Private Sub academy4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles academy4.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap academy4")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing checks that the named map exists. The string is handed to jasp.exe unchanged, so
    ''' this form does not catch a misspelled name.
    ''' </summary>
    Private Sub vjun1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vjun1.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap vjun1")
        Me.Close()
    End Sub

    Private Sub vjun2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vjun2.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap vjun2")
        Me.Close()
    End Sub

    Private Sub vjun3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vjun3.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap vjun3")
        Me.Close()
    End Sub

    Private Sub academy5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles academy5.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap academy5")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The map names contain underscores but no spaces, so each stays a single token after +devmap.
    ''' A name containing a space would be split into separate command-line arguments unless it were
    ''' quoted.
    ''' </summary>
    Private Sub t3_byss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t3_byss.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t3_byss")
        Me.Close()
    End Sub

    Private Sub t3_hevil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t3_hevil.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t3_hevil")
        Me.Close()
    End Sub

    Private Sub t3_rift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t3_rift.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t3_rift")
        Me.Close()
    End Sub

    Private Sub t3_stamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t3_stamp.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t3_stamp")
        Me.Close()
    End Sub

    Private Sub academy6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles academy6.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap academy6")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing checks for a copy of jasp.exe that is already running. Each click starts a new
    ''' process, and the Close call that follows is what ends the chance of a second click from this
    ''' form.
    ''' </summary>
    Private Sub taspir1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taspir1.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap taspir1")
        Me.Close()
    End Sub

    Private Sub taspir2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taspir2.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap taspir2")
        Me.Close()
    End Sub

    Private Sub kor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kor1.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap kor1")
        Me.Close()
    End Sub

    Private Sub kor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kor2.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap kor2")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The handler is wired only through its Handles clause, so it depends on a control named
    ''' t3_bounty existing on the form. If that control is renamed or removed without updating this
    ''' clause, the class no longer compiles.
    ''' </summary>
    Private Sub t3_bounty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t3_bounty.Click
        System.Diagnostics.Process.Start("jasp.exe", "+devmap t3_bounty")
        Me.Close()
    End Sub
End Class

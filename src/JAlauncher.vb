' A game launcher form: the single-player and multiplayer buttons start the matching executable
' and close the launcher. The settings, level-select and user-level buttons open their dialogs
' only when the single-player executable is present. Whenever a required executable is missing,
' the form beeps and shows the error dialog instead. Every dialog is shown modally and disposed
' once it closes.
Option Strict On
Imports System.Diagnostics
Imports System.IO
Imports Microsoft.Win32

Public Class JAlauncher

    ''' <summary>
    ''' Binds the ANSI export of the winmm PlaySound function, so the sound name is marshaled as an
    ''' ANSI string.
    ''' </summary>
    Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Sub ExitLauncher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitLauncher.Click
        Me.Close()
    End Sub

    Private Sub SPlauncher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SPlauncher.Click
        ' A relative file name resolves against the process's current working directory, not
        ' necessarily the launcher's own folder. File.Exists returns False rather than throwing on
        ' bad paths or denied access.
        If File.Exists("jasp.exe") = True Then
            Process.Start("jasp.exe")
            ' The launcher closes only after Process.Start has returned.
            Me.Close()
        Else
            Dim error_screan As New errorscrean
            Beep()
            error_screan.ShowDialog()
            ' ShowDialog blocks until the dialog closes, and a modally shown form is not disposed
            ' on close, so it is disposed here explicitly.
            error_screan.Dispose()
        End If
    End Sub

    Private Sub MPlauncher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MPlauncher.Click
        If File.Exists("jamp.exe") = True Then
            Process.Start("jamp.exe")
            Me.Close()
        Else

            Dim error_screan As New errorscrean
            Beep()
            error_screan.ShowDialog()
            error_screan.Dispose()

        End If
    End Sub

    Private Sub launcherlbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles launcherlbl.Click
        Dim about As New mnuAbout
        Beep()
        about.ShowDialog()
        about.Dispose()

    End Sub


    Private Sub playercfg_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles playercfg.Click

        ' This check tests for the single-player executable, not the multiplayer one.
        If File.Exists("jasp.exe") = True Then
            Dim cfg As New cfgfile

            cfg.ShowDialog()
            cfg.Dispose()

        Else
            Dim error_screan As New errorscrean
            Beep()
            error_screan.ShowDialog()
            error_screan.Dispose()

        End If

    End Sub

    Private Sub lvlSelect_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvlSelect.Click
        If File.Exists("jasp.exe") = True Then
            Dim lvl As New lvlMenu
            lvl.ShowDialog()
            lvl.Dispose()


        Else
            Dim error_screan As New errorscrean
            Beep()
            error_screan.ShowDialog()
            error_screan.Dispose()
        End If
    End Sub

    Private Sub userlvl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles userlvl.Click
        ' This uses the same single-player executable check as the settings and level-select
        ' buttons.
        If File.Exists("jasp.exe") = True Then
            Dim userv As New userlvlvb

            userv.ShowDialog()
            userv.Dispose()

        Else
            Dim error_screan As New errorscrean
            Beep()
            error_screan.ShowDialog()
            error_screan.Dispose()
        End If
    End Sub

End Class

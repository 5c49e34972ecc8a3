Imports System.ComponentModel
Imports System.IO
Imports Microsoft.Win32

Public Class frm_installation_done

    ''' <summary>
    ''' Removes the tmp folder only if it is empty, then closes the installer forms and this one.
    ''' Closing this form also runs the Closing handler below.
    ''' </summary>
    Private Sub btn_fertigsstellen_Click(sender As Object, e As EventArgs) Handles btn_fertigsstellen.Click
        Dim tmp_dir As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\tmp"
        If (Directory.Exists(tmp_dir) AndAlso Directory.GetFiles(tmp_dir).Length = 0) Then
            Directory.Delete(tmp_dir)
        End If
        frm_install.Close()
        Form1.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close path, including the window's close box. It deletes the downloaded zip if
    ''' it is still present, then the tmp folder once that folder holds no files.
    ''' </summary>
    Private Sub frm_installation_done_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Dim tmp_dir_unins As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\tmp"
        If (File.Exists(tmp_dir_unins & "\Schraubenverbindung.zip")) Then
            File.Delete(tmp_dir_unins & "\Schraubenverbindung.zip")
        End If
        If (Directory.Exists(tmp_dir_unins) AndAlso Directory.GetFiles(tmp_dir_unins).Length = 0) Then
            Directory.Delete(tmp_dir_unins)
        End If

    End Sub

    Private Sub lnk_website_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnk_website.LinkClicked
        System.Diagnostics.Process.Start("https://cad-tools.example/")

    End Sub

    ''' <summary>
    ''' After a rollback the label keeps its designer text; only a completed install sets the
    ''' finished message.
    ''' </summary>
    Private Sub frm_installation_done_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If frm_install.GlobalVariables.aborted = True Then
        Else
            lbl_status.Text = "Installation abgeschlossen."
        End If
    End Sub
End Class

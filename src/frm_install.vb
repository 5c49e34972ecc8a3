Imports System.IO
Imports System.Net
Imports Microsoft.Win32

Public Class frm_install
    ''' <summary>
    ''' Shared flags that link the forms: the cancel button writes cancelSure and aborted, install
    ''' reads them once copying is done, and frm_installation_done reads aborted when it loads.
    ''' </summary>
    Class GlobalVariables
        Public Shared cancelSure As MsgBoxResult
        Public Shared install_finished As Boolean = False
        Public Shared aborted As Boolean = False
    End Class
    ''' <summary>
    ''' Runs the whole installation on the UI thread. If the target subfolder is missing, it
    ''' downloads the zip into a tmp folder under AppData and extracts it into the script library
    ''' folder through the Shell namespace. It then keeps or removes the result depending on an
    ''' earlier confirmed cancel, and finally switches to the completion form.
    ''' </summary>
    Private Sub install()
        btn_installation.Enabled = False
        Dim installed As Boolean = False
        Dim dir_str As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim dir As String = dir_str & "\Alibre Script Library"
        ' The existence of this subfolder is the only "already installed" test, so any earlier run
        ' that created it counts as installed.
        If Not (Directory.Exists(dir & "\Schraubenverbindung - ScrewConnector")) Then
            lbl_status.Text = "Warten auf Installationsbeginn"
            lbl_status.Text = "Installation beginnt"
            installed = True
            Dim webClient As New WebClient
            lbl_status.Text = "Temporäres Verzeichnis wird gesucht"
            ' The download target lives in this tmp folder, so the folder is created before
            ' DownloadFile writes the zip into it.
            If Not (Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\tmp")) Then
                lbl_status.Text = "Temporäres Verzeichnis wird erstellt"
                Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\tmp")
                prB_Installation.Value = 5
            End If
            prB_Installation.Value = 10
            lbl_status.Text = "Scriptdateien werden heruntergeladen"

            'Download Skript
            webClient.DownloadFile(ConfigurationManager.AppSettings("DownloadUrl"), Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\tmp\Schraubenverbindung.zip")
            webClient.Dispose()
            prB_Installation.Value = 30
            lbl_status.Text = "Variabeln werden definiert"
            Dim tmp_dir As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\tmp"
            Dim tmp_screw As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\tmp\Schraubenverbindung.zip"

            prB_Installation.Value = 35
            lbl_status.Text = "Überprüft ob das Installationsverzeichnis existiert"
            'Überprüfen ob das Installationsverzeichnis existiert
            If Not (Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Alibre Script Library")) Then
                lbl_status.Text = "Installationsverzeichnis existiert nicht"
                MessageBox.Show("Installation Fehlgeschlagen! Bitte überprüfen Sie Ihre Alibre Installation", "Installation Fehlgeschlagen!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                prB_Installation.ForeColor = Color.Red
                File.Delete(tmp_screw)
                prB_Installation.Value = 100
                lbl_status.Text = "Installationsverzeichnis existiert nicht, Installation abgebrochen"
                ' Returns without opening the completion form, and the install button stays
                ' disabled.
                Exit Sub
            End If

            prB_Installation.Value = 50

            lbl_status.Text = "Entpacken der Dateien wird gestartet"
            'Entpacken

            Dim sa = New Shell32.Shell()
            Dim ScriptDir = sa.NameSpace(dir) 'Pfad zur Scriptlibary
            prB_Installation.Value = 80

            ' The Shell treats the zip path as a folder, so its Items are the archive's top-level
            ' entries, and CopyHere extracts them into the library folder.
            Dim ZipFile = sa.NameSpace(tmp_screw) 'Pfad zur zip datei
            prB_Installation.Value = 90
            lbl_status.Text = "Dateien werden entpackt"
            ScriptDir.CopyHere(ZipFile.Items(), 4)
            prB_Installation.Value = 100
            lbl_status.Text = "Installation erfolgreich abgeschlossen"
            ' Set before the abort check, so it is true even when the files are removed again
            ' below.
            GlobalVariables.install_finished = True
            ' Nothing above checks for a cancel, so a cancel confirmed earlier is applied only
            ' here. It deletes the zip, the tmp folder if it is now empty, and the installed
            ' subfolder.
            If GlobalVariables.aborted = True Then
                If GlobalVariables.cancelSure = MsgBoxResult.Ok Then
                    Dim tmp_dir_unins As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\tmp"
                    If (File.Exists(tmp_dir_unins & "\Schraubenverbindung.zip")) Then
                        File.Delete(tmp_dir_unins & "\Schraubenverbindung.zip")
                    End If
                    ' The tmp folder is removed only when empty, so any other files in it are left
                    ' alone.
                    If (Directory.Exists(tmp_dir_unins) AndAlso Directory.GetFiles(tmp_dir_unins).Length = 0) Then
                        Directory.Delete(tmp_dir_unins)
                    End If

                    Dim dir_uninstall As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Alibre Script Library\Schraubenverbindung - ScrewConnector"

                    If (Directory.Exists(dir_uninstall)) Then
                        ' Subfolders are deleted recursively first and then the loose files, so
                        ' the final non-recursive Directory.Delete finds the folder empty.
                        For Each dire In Directory.GetDirectories(dir_uninstall)
                            Directory.Delete(dire, True)
                        Next

                        For Each subfile In Directory.GetFiles(dir_uninstall)
                            File.Delete(subfile)
                        Next

                        Directory.Delete(dir_uninstall)
                    End If
                End If
            End If
            ' The completion form opens even after a rollback; its Load handler checks aborted to
            ' decide the status text.
            Me.Hide()
            System.Threading.Thread.Sleep(200)
            frm_installation_done.Show()
        Else
            MessageBox.Show("Script schon installiert, die Installation wird jetzt beendet.", "Bereits Installiert", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
            Form1.Close()
        End If
    End Sub

    Private Sub btn_installation_Click(sender As Object, e As EventArgs) Handles btn_installation.Click
        install()

    End Sub

    Private Sub btn_abbrechen_Click(sender As Object, e As EventArgs) Handles btn_abbrechen.Click
        ' Only records the choice here; undoing happens inside install.
        GlobalVariables.cancelSure = MessageBox.Show("Möchten Sie die installation abbrechen?" & vbCrLf & "Die Änderungen werden erst nach der Installation rückgängig gemacht!", "Abbrechen?", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        ' aborted is true only for OK, so answering Cancel in this dialog resets a flag that an
        ' earlier click had set.
        GlobalVariables.aborted = (GlobalVariables.cancelSure = MsgBoxResult.Ok)

    End Sub

    Private Sub frm_install_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_status.Text = ""
    End Sub

    Private Sub frm_install_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub lnk_website_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnk_website.LinkClicked
        System.Diagnostics.Process.Start("https://cad-tools.example/")

    End Sub
End Class

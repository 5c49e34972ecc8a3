''' <summary>The install screen (frm_install) and the done screen, against the download server stand-in.</summary>
Public Class InstallTests
    Inherits FormsTest

    <Fact>
    Public Sub Install_UnpacksServedPackageIntoLibrary()
        ' The library folder must exist beforehand; Install_FailsWithoutLibrary shows the install
        ' will not create it.
        Directory.CreateDirectory(Library)
        Dim install = OpenInstallScreen()
        ' PerformClick runs the download from the local server and the unpacking before it
        ' returns, so the checks below can read the result at once.
        install.btn_installation.PerformClick()
        Assert.True(File.Exists(Path.Combine(Package, "Schraubenverbindung.py")))
        Assert.Equal(100, install.prB_Installation.Value)
        Assert.Equal("Installation erfolgreich abgeschlossen", install.lbl_status.Text)
        Assert.True(Forms.frm_installation_done.Visible)
        Assert.Equal("Installation abgeschlossen.", Forms.frm_installation_done.lbl_status.Text)
    End Sub

    <Fact>
    Public Sub Install_FailsWithoutLibrary()
        Dim install = OpenInstallScreen()
        ' Answer clicks OK on the error box once it turns modal, so the click returns and the
        ' box's caption can be compared.
        Assert.Equal("Installation Fehlgeschlagen!", Answer("OK", AddressOf install.btn_installation.PerformClick))
        Assert.Equal(Drawing.Color.Red, install.prB_Installation.ForeColor)
        Assert.Equal(100, install.prB_Installation.Value)
        Assert.Equal("Installationsverzeichnis existiert nicht, Installation abgebrochen", install.lbl_status.Text)
        Assert.False(Directory.Exists(Library))
    End Sub

    <Fact>
    Public Sub Install_ClosesWhenAlreadyInstalled()
        ' An existing package folder is what makes the screen report the package as already
        ' installed.
        Directory.CreateDirectory(Package)
        Dim install = OpenInstallScreen()
        Assert.Equal("Bereits Installiert", Answer("OK", AddressOf install.btn_installation.PerformClick))
        Assert.True(install.IsDisposed)
        ' The tmp folder is never created on this path.
        Assert.False(Directory.Exists(Tmp))
    End Sub

    <Fact>
    Public Sub Abort_UndoesInstallAfterwards()
        Directory.CreateDirectory(Library)
        Dim install = OpenInstallScreen()
        ' Confirming the abort before installing takes effect after the install: the package and
        ' tmp folder are removed, and the done screen reports no changes.
        Answer("OK", AddressOf install.btn_abbrechen.PerformClick)
        install.btn_installation.PerformClick()
        Assert.False(Directory.Exists(Package))
        Assert.False(Directory.Exists(Tmp))
        Assert.StartsWith("Keine Änderungen vorgenommen", Forms.frm_installation_done.lbl_status.Text)
    End Sub

    <Fact>
    Public Sub Abort_WithdrawnKeepsInstall()
        Directory.CreateDirectory(Library)
        Dim install = OpenInstallScreen()
        ' Cancel withdraws the abort, so the later install stays in place.
        Answer("Cancel", AddressOf install.btn_abbrechen.PerformClick)
        install.btn_installation.PerformClick()
        Assert.True(Directory.Exists(Package))
        Assert.Equal("Installation abgeschlossen.", Forms.frm_installation_done.lbl_status.Text)
    End Sub

    <Fact>
    Public Sub Finish_ClosesAllFormsAndRemovesTmp()
        Directory.CreateDirectory(Library)
        Dim install = OpenInstallScreen()
        ' The forms are kept in variables because the default instances would hand out new forms
        ' once these are disposed, so IsDisposed must be checked on the originals.
        Dim welcome = Forms.Form1
        install.btn_installation.PerformClick()
        Dim done = Forms.frm_installation_done
        done.btn_fertigsstellen.PerformClick()
        Assert.True(welcome.IsDisposed AndAlso install.IsDisposed AndAlso done.IsDisposed)
        Assert.False(Directory.Exists(Tmp))
        Assert.True(Directory.Exists(Package))
    End Sub
End Class

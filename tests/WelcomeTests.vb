''' <summary>The program's start and the welcome window (Form1).</summary>
Public Class WelcomeTests
    Inherits FormsTest

    ''' <summary>The program's start as My.Application runs it: its main form.</summary>
    Private Class Start
        Inherits Global.Screwinstaller.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected in My.Application; this wrapper calls it and returns the
        ''' MainForm it sets, so a test can get the start form without starting the application.
        ''' </summary>
        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub Start_OpensWelcomeWindow()
        Dim welcome = New Start().CreateMainForm()
        welcome.Show()
        ' The start form is the same default instance that the tests reach through Forms, not a
        ' separate copy.
        Assert.Same(Forms.Form1, welcome)
        Assert.Equal("Schraubengenerator Installation", welcome.Text)
        Assert.Equal("Willkommen beim SOLLELOR Schraubenverbindungs Installer", Forms.Form1.Label1.Text)
        Assert.False(Forms.Form1.chB_haftung.Checked)
        Assert.False(Forms.Form1.btn_weiter.Enabled)
        Assert.True(Forms.Form1.btn_abbrechen.Visible)
    End Sub

    <Fact>
    Public Sub Consent_CheckboxAndLabelToggleWeiter()
        Dim welcome = Forms.Form1
        welcome.Show()
        Click(welcome.chB_haftung)
        Assert.True(welcome.btn_weiter.Enabled)
        Click(welcome.chB_haftung)
        Assert.False(welcome.btn_weiter.Enabled)
        ' Clicking Label3 toggles consent just as the checkbox does, starting from whatever state
        ' the checkbox left.
        Click(welcome.Label3)
        Assert.True(welcome.btn_weiter.Enabled)
        Click(welcome.Label3)
        Assert.False(welcome.btn_weiter.Enabled)
    End Sub

    <Fact>
    Public Sub Weiter_ShowsInstallScreen()
        Dim install = OpenInstallScreen()
        Assert.False(Forms.Form1.Visible)
        Assert.True(install.Visible)
        Assert.Equal("", install.lbl_status.Text)
    End Sub

    <Fact>
    Public Sub Abbrechen_ClosesOnlyOnOk()
        Dim welcome = Forms.Form1
        welcome.Show()
        ' Cancel on the confirmation box must leave the window open; only OK closes and disposes
        ' it.
        Assert.Equal("Abbrechen?", Answer("Cancel", AddressOf welcome.btn_abbrechen.PerformClick))
        Assert.True(welcome.Visible)
        Answer("OK", AddressOf welcome.btn_abbrechen.PerformClick)
        Assert.True(welcome.IsDisposed)
    End Sub
End Class

''' <summary>
''' Gates the next install step behind the liability checkbox: Weiter is enabled only while that box
''' is checked, and clicking Label3 toggles it. Weiter hides this form and shows frm_install, while
''' Abbrechen closes the form only after the user confirms with OK. The link labels open web pages
''' through Process.Start.
''' </summary>
Public Class Form1
    Private Sub lnk_produktseite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnk_produktseite.LinkClicked
        Process.Start("https://cadvendor.example/Produkte/Schraubenverbindung.php")
    End Sub

    Private Sub lnk_haftung_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnk_haftung.LinkClicked
        Process.Start("https://cadvendor.example/Produkte/Schraubenverbindung.php#installation")
    End Sub

    Private Sub chB_haftung_CheckedChanged(sender As Object, e As EventArgs) Handles chB_haftung.CheckedChanged
        ' The two branches together copy the checkbox state onto the Weiter button on every
        ' change.
        If chB_haftung.Checked Then
            btn_weiter.Enabled = True
        ElseIf chB_haftung.Checked = False Then
            btn_weiter.Enabled = False
        End If
    End Sub

    Private Sub btn_abbrechen_Click(sender As Object, e As EventArgs) Handles btn_abbrechen.Click
        Dim antwort As MsgBoxResult
        antwort = MessageBox.Show("Möchten Sie sie installation abbrechen?", "Abbrechen?", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        ' MessageBox.Show returns a DialogResult, and OK shares its numeric value with
        ' MsgBoxResult.Ok.
        If antwort = MsgBoxResult.Ok Then
            Me.Close()
        Else
        End If
    End Sub

    Private Sub btn_weiter_Click(sender As Object, e As EventArgs) Handles btn_weiter.Click
        ' Hide keeps this form and its checkbox state in memory while frm_install is shown.
        Me.Hide()
        frm_install.Show()
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        If chB_haftung.Checked Then
            ' Changing Checked here raises chB_haftung_CheckedChanged, so clicking the label also
            ' updates the Weiter button.
            chB_haftung.Checked = False
        ElseIf chB_haftung.Checked = False Then
            chB_haftung.Checked = True
        End If
    End Sub

    Private Sub lnk_website_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnk_website.LinkClicked
        Process.Start("https://cadvendor.example/")
    End Sub
End Class

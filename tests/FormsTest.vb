Imports System.Reflection

''' <summary>
''' Each test starts with no forms, no script library and no tmp folder under the HOME that tests/run
''' gives, and reaches the forms through the default instances that they use on each other.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected ReadOnly Library As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Alibre Script Library")
    Protected ReadOnly Package As String = Path.Combine(Library, "Schraubenverbindung - ScrewConnector")
    Protected ReadOnly Tmp As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "tmp")

    Protected Sub New()
        If Directory.Exists(Library) Then Directory.Delete(Library, True)
        If Directory.Exists(Tmp) Then Directory.Delete(Tmp, True)
        frm_install.GlobalVariables.cancelSure = Nothing
        frm_install.GlobalVariables.install_finished = False
        frm_install.GlobalVariables.aborted = False
    End Sub

    Friend Shared ReadOnly Property Forms As Global.Screwinstaller.My.MyProject.MyForms
        Get
            Return Global.Screwinstaller.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Clicks a control that has no PerformClick, as the mouse would.</summary>
    Protected Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Consents and goes on from the welcome window, as a user reaches the install screen.</summary>
    Protected Shared Function OpenInstallScreen() As frm_install
        Forms.Form1.Show()
        Click(Forms.Form1.chB_haftung)
        Forms.Form1.btn_weiter.PerformClick()
        Return Forms.frm_install
    End Function

    ''' <summary>Runs the action and answers the message box that it shows with the named button; returns the box's caption.</summary>
    Protected Shared Function Answer(button As String, action As Action) As String
        Dim caption As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If box Is Nothing Then Return
                timer.Stop()
                caption = box.Text
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return caption
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.frm_installation_done = Nothing
        Forms.frm_install = Nothing
        Forms.Form1 = Nothing
    End Sub
End Class

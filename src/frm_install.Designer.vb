<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_install
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_install))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_installation = New System.Windows.Forms.Button()
        Me.btn_abbrechen = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.prB_Installation = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_status = New System.Windows.Forms.Label()
        Me.lnk_website = New System.Windows.Forms.LinkLabel()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.btn_installation)
        Me.Panel1.Controls.Add(Me.btn_abbrechen)
        Me.Panel1.Location = New System.Drawing.Point(0, 402)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(666, 49)
        Me.Panel1.TabIndex = 2
        '
        'btn_installation
        '
        Me.btn_installation.Location = New System.Drawing.Point(498, 14)
        Me.btn_installation.Name = "btn_installation"
        Me.btn_installation.Size = New System.Drawing.Size(75, 23)
        Me.btn_installation.TabIndex = 1
        Me.btn_installation.Text = "Installieren"
        Me.btn_installation.UseVisualStyleBackColor = True
        '
        'btn_abbrechen
        '
        Me.btn_abbrechen.Location = New System.Drawing.Point(579, 14)
        Me.btn_abbrechen.Name = "btn_abbrechen"
        Me.btn_abbrechen.Size = New System.Drawing.Size(75, 23)
        Me.btn_abbrechen.TabIndex = 0
        Me.btn_abbrechen.Text = "Abbrechen"
        Me.btn_abbrechen.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 403)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(144, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(271, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Bitte klicken SIe zum start der Installation auf Installieren"
        '
        'prB_Installation
        '
        Me.prB_Installation.Location = New System.Drawing.Point(147, 374)
        Me.prB_Installation.Name = "prB_Installation"
        Me.prB_Installation.Size = New System.Drawing.Size(507, 22)
        Me.prB_Installation.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(147, 355)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Fortschritt:"
        '
        'lbl_status
        '
        Me.lbl_status.AutoSize = True
        Me.lbl_status.Location = New System.Drawing.Point(198, 355)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(361, 13)
        Me.lbl_status.TabIndex = 7
        Me.lbl_status.Text = "......................................................................................................................"
        '
        'lnk_website
        '
        Me.lnk_website.AutoSize = True
        Me.lnk_website.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_website.Location = New System.Drawing.Point(584, 350)
        Me.lnk_website.Name = "lnk_website"
        Me.lnk_website.Size = New System.Drawing.Size(70, 20)
        Me.lnk_website.TabIndex = 9
        Me.lnk_website.TabStop = True
        Me.lnk_website.Text = "cad-tools.example"
        '
        'frm_install
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 450)
        Me.Controls.Add(Me.lnk_website)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.prB_Installation)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(682, 489)
        Me.MinimumSize = New System.Drawing.Size(682, 489)
        Me.Name = "frm_install"
        Me.Text = "Schraubengenerator Installation"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btn_installation As Button
    Friend WithEvents btn_abbrechen As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents prB_Installation As ProgressBar
    Friend WithEvents Label2 As Label
    Friend WithEvents lbl_status As Label
    Friend WithEvents lnk_website As LinkLabel
End Class

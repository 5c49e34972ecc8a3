<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_weiter = New System.Windows.Forms.Button()
        Me.btn_abbrechen = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lnk_produktseite = New System.Windows.Forms.LinkLabel()
        Me.chB_haftung = New System.Windows.Forms.CheckBox()
        Me.lnk_haftung = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lnk_website = New System.Windows.Forms.LinkLabel()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.btn_weiter)
        Me.Panel1.Controls.Add(Me.btn_abbrechen)
        Me.Panel1.Location = New System.Drawing.Point(0, 401)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(666, 49)
        Me.Panel1.TabIndex = 0
        '
        'btn_weiter
        '
        Me.btn_weiter.Enabled = False
        Me.btn_weiter.Location = New System.Drawing.Point(498, 14)
        Me.btn_weiter.Name = "btn_weiter"
        Me.btn_weiter.Size = New System.Drawing.Size(75, 23)
        Me.btn_weiter.TabIndex = 1
        Me.btn_weiter.Text = "Weiter"
        Me.btn_weiter.UseVisualStyleBackColor = True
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
        Me.PictureBox1.Location = New System.Drawing.Point(-1, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 403)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(146, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(507, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Willkommen beim SOLLELOR Schraubenverbindungs Installer"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(150, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(221, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Für mehr Indormationen gehen Sie zu unserer"
        '
        'lnk_produktseite
        '
        Me.lnk_produktseite.AutoSize = True
        Me.lnk_produktseite.Location = New System.Drawing.Point(367, 58)
        Me.lnk_produktseite.Name = "lnk_produktseite"
        Me.lnk_produktseite.Size = New System.Drawing.Size(66, 13)
        Me.lnk_produktseite.TabIndex = 4
        Me.lnk_produktseite.TabStop = True
        Me.lnk_produktseite.Text = "Produktseite"
        '
        'chB_haftung
        '
        Me.chB_haftung.AutoSize = True
        Me.chB_haftung.Location = New System.Drawing.Point(153, 366)
        Me.chB_haftung.Name = "chB_haftung"
        Me.chB_haftung.Size = New System.Drawing.Size(85, 17)
        Me.chB_haftung.TabIndex = 5
        Me.chB_haftung.Text = "Ich habe die"
        Me.chB_haftung.UseVisualStyleBackColor = True
        '
        'lnk_haftung
        '
        Me.lnk_haftung.AutoSize = True
        Me.lnk_haftung.Location = New System.Drawing.Point(230, 367)
        Me.lnk_haftung.Name = "lnk_haftung"
        Me.lnk_haftung.Size = New System.Drawing.Size(45, 13)
        Me.lnk_haftung.TabIndex = 6
        Me.lnk_haftung.TabStop = True
        Me.lnk_haftung.Text = "Haftung"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(271, 367)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "gelesen und bin damit einverstanden"
        '
        'lnk_website
        '
        Me.lnk_website.AutoSize = True
        Me.lnk_website.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_website.Location = New System.Drawing.Point(584, 362)
        Me.lnk_website.Name = "lnk_website"
        Me.lnk_website.Size = New System.Drawing.Size(70, 20)
        Me.lnk_website.TabIndex = 8
        Me.lnk_website.TabStop = True
        Me.lnk_website.Text = "cadvendor.example"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(666, 450)
        Me.Controls.Add(Me.lnk_website)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lnk_haftung)
        Me.Controls.Add(Me.chB_haftung)
        Me.Controls.Add(Me.lnk_produktseite)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(682, 489)
        Me.MinimumSize = New System.Drawing.Size(682, 489)
        Me.Name = "Form1"
        Me.Text = "Schraubengenerator Installation"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btn_weiter As Button
    Friend WithEvents btn_abbrechen As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lnk_produktseite As LinkLabel
    Friend WithEvents chB_haftung As CheckBox
    Friend WithEvents lnk_haftung As LinkLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents lnk_website As LinkLabel
End Class

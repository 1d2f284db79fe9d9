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
        Me.Zoom = New System.Windows.Forms.Button()
        Me.Chrome = New System.Windows.Forms.Button()
        Me.TeamViewer = New System.Windows.Forms.Button()
        Me.VLC = New System.Windows.Forms.Button()
        Me.Ccleaner = New System.Windows.Forms.Button()
        Me.Office = New System.Windows.Forms.Button()
        Me.Dell = New System.Windows.Forms.Button()
        Me.HP = New System.Windows.Forms.Button()
        Me.Lenovo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.App_Install = New System.Windows.Forms.Button()
        Me.Doge = New System.Windows.Forms.Button()
        Me.HP2 = New System.Windows.Forms.Button()
        Me.WinUp = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Zoom
        '
        Me.Zoom.Location = New System.Drawing.Point(42, 49)
        Me.Zoom.Name = "Zoom"
        Me.Zoom.Size = New System.Drawing.Size(113, 23)
        Me.Zoom.TabIndex = 0
        Me.Zoom.Text = "Install Zoom"
        Me.Zoom.UseVisualStyleBackColor = True
        '
        'Chrome
        '
        Me.Chrome.Location = New System.Drawing.Point(161, 49)
        Me.Chrome.Name = "Chrome"
        Me.Chrome.Size = New System.Drawing.Size(113, 23)
        Me.Chrome.TabIndex = 1
        Me.Chrome.Text = "Install Chrome"
        Me.Chrome.UseVisualStyleBackColor = True
        '
        'TeamViewer
        '
        Me.TeamViewer.Location = New System.Drawing.Point(280, 49)
        Me.TeamViewer.Name = "TeamViewer"
        Me.TeamViewer.Size = New System.Drawing.Size(113, 23)
        Me.TeamViewer.TabIndex = 2
        Me.TeamViewer.Text = "Install TeamViewer"
        Me.TeamViewer.UseVisualStyleBackColor = True
        '
        'VLC
        '
        Me.VLC.Location = New System.Drawing.Point(399, 49)
        Me.VLC.Name = "VLC"
        Me.VLC.Size = New System.Drawing.Size(113, 23)
        Me.VLC.TabIndex = 3
        Me.VLC.Text = "Install VLC"
        Me.VLC.UseVisualStyleBackColor = True
        '
        'Ccleaner
        '
        Me.Ccleaner.Location = New System.Drawing.Point(518, 49)
        Me.Ccleaner.Name = "Ccleaner"
        Me.Ccleaner.Size = New System.Drawing.Size(113, 23)
        Me.Ccleaner.TabIndex = 4
        Me.Ccleaner.Text = "Install Ccleaner"
        Me.Ccleaner.UseVisualStyleBackColor = True
        '
        'Office
        '
        Me.Office.Location = New System.Drawing.Point(637, 49)
        Me.Office.Name = "Office"
        Me.Office.Size = New System.Drawing.Size(113, 23)
        Me.Office.TabIndex = 5
        Me.Office.Text = "Install Office 2019"
        Me.Office.UseVisualStyleBackColor = True
        '
        'Dell
        '
        Me.Dell.Location = New System.Drawing.Point(533, 314)
        Me.Dell.Name = "Dell"
        Me.Dell.Size = New System.Drawing.Size(182, 23)
        Me.Dell.TabIndex = 6
        Me.Dell.Text = "Install System Update for Dell"
        Me.Dell.UseVisualStyleBackColor = True
        '
        'HP
        '
        Me.HP.Location = New System.Drawing.Point(533, 343)
        Me.HP.Name = "HP"
        Me.HP.Size = New System.Drawing.Size(182, 23)
        Me.HP.TabIndex = 7
        Me.HP.Text = "Install System Update for HP"
        Me.HP.UseVisualStyleBackColor = True
        '
        'Lenovo
        '
        Me.Lenovo.Location = New System.Drawing.Point(533, 285)
        Me.Lenovo.Name = "Lenovo"
        Me.Lenovo.Size = New System.Drawing.Size(182, 23)
        Me.Lenovo.TabIndex = 8
        Me.Lenovo.Text = "Install System Update for Lenovo"
        Me.Lenovo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(636, 421)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Created By Tortera"
        '
        'App_Install
        '
        Me.App_Install.Location = New System.Drawing.Point(42, 20)
        Me.App_Install.Name = "App_Install"
        Me.App_Install.Size = New System.Drawing.Size(113, 23)
        Me.App_Install.TabIndex = 10
        Me.App_Install.Text = "Install: App Installer"
        Me.App_Install.UseVisualStyleBackColor = True
        '
        'Doge
        '
        Me.Doge.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Doge.Location = New System.Drawing.Point(150, 383)
        Me.Doge.Name = "Doge"
        Me.Doge.Size = New System.Drawing.Size(218, 39)
        Me.Doge.TabIndex = 11
        Me.Doge.Text = "Click Me For Music!"
        Me.Doge.UseVisualStyleBackColor = True
        '
        'HP2
        '
        Me.HP2.Location = New System.Drawing.Point(533, 372)
        Me.HP2.Name = "HP2"
        Me.HP2.Size = New System.Drawing.Size(182, 23)
        Me.HP2.TabIndex = 12
        Me.HP2.Text = "Install HP Image Assistant"
        Me.HP2.UseVisualStyleBackColor = True
        '
        'WinUp
        '
        Me.WinUp.Location = New System.Drawing.Point(161, 20)
        Me.WinUp.Name = "WinUp"
        Me.WinUp.Size = New System.Drawing.Size(140, 23)
        Me.WinUp.TabIndex = 14
        Me.WinUp.Text = "Install: Windows Updates"
        Me.WinUp.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.WinUp)
        Me.Controls.Add(Me.HP2)
        Me.Controls.Add(Me.Doge)
        Me.Controls.Add(Me.App_Install)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lenovo)
        Me.Controls.Add(Me.HP)
        Me.Controls.Add(Me.Dell)
        Me.Controls.Add(Me.Office)
        Me.Controls.Add(Me.Ccleaner)
        Me.Controls.Add(Me.VLC)
        Me.Controls.Add(Me.TeamViewer)
        Me.Controls.Add(Me.Chrome)
        Me.Controls.Add(Me.Zoom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form1"
        Me.Text = "Fresh Install by Tortera"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Zoom As Button
    Friend WithEvents Chrome As Button
    Friend WithEvents TeamViewer As Button
    Friend WithEvents VLC As Button
    Friend WithEvents Ccleaner As Button
    Friend WithEvents Office As Button
    Friend WithEvents Dell As Button
    Friend WithEvents HP As Button
    Friend WithEvents Lenovo As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents App_Install As Button
    Friend WithEvents Doge As Button
    Friend WithEvents HP2 As Button
    Friend WithEvents WinUp As Button
End Class

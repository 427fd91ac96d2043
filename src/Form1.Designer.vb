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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HQToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimesNyomdaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IglooToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KémtelóToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OllóToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CsavarhúzóToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FésűToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisszaAHQbaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TávcsőToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BetaSapkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GMappájaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FagyiskötényToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IdegenvezetőSapiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'WebBrowser1
        '
        resources.ApplyResources(Me.WebBrowser1, "WebBrowser1")
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Url = New System.Uri("http://www.game-portal.example/home", System.UriKind.Absolute)
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HQToolStripMenuItem, Me.KémtelóToolStripMenuItem, Me.TávcsőToolStripMenuItem, Me.BetaSapkaToolStripMenuItem, Me.GMappájaToolStripMenuItem, Me.FagyiskötényToolStripMenuItem, Me.IdegenvezetőSapiToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'HQToolStripMenuItem
        '
        Me.HQToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TimesNyomdaToolStripMenuItem, Me.IglooToolStripMenuItem})
        Me.HQToolStripMenuItem.Name = "HQToolStripMenuItem"
        resources.ApplyResources(Me.HQToolStripMenuItem, "HQToolStripMenuItem")
        '
        'TimesNyomdaToolStripMenuItem
        '
        Me.TimesNyomdaToolStripMenuItem.Name = "TimesNyomdaToolStripMenuItem"
        resources.ApplyResources(Me.TimesNyomdaToolStripMenuItem, "TimesNyomdaToolStripMenuItem")
        '
        'IglooToolStripMenuItem
        '
        Me.IglooToolStripMenuItem.Name = "IglooToolStripMenuItem"
        resources.ApplyResources(Me.IglooToolStripMenuItem, "IglooToolStripMenuItem")
        '
        'KémtelóToolStripMenuItem
        '
        Me.KémtelóToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OllóToolStripMenuItem, Me.CsavarhúzóToolStripMenuItem, Me.FésűToolStripMenuItem, Me.VisszaAHQbaToolStripMenuItem})
        Me.KémtelóToolStripMenuItem.Name = "KémtelóToolStripMenuItem"
        resources.ApplyResources(Me.KémtelóToolStripMenuItem, "KémtelóToolStripMenuItem")
        '
        'OllóToolStripMenuItem
        '
        Me.OllóToolStripMenuItem.Name = "OllóToolStripMenuItem"
        resources.ApplyResources(Me.OllóToolStripMenuItem, "OllóToolStripMenuItem")
        '
        'CsavarhúzóToolStripMenuItem
        '
        Me.CsavarhúzóToolStripMenuItem.Name = "CsavarhúzóToolStripMenuItem"
        resources.ApplyResources(Me.CsavarhúzóToolStripMenuItem, "CsavarhúzóToolStripMenuItem")
        '
        'FésűToolStripMenuItem
        '
        Me.FésűToolStripMenuItem.Name = "FésűToolStripMenuItem"
        resources.ApplyResources(Me.FésűToolStripMenuItem, "FésűToolStripMenuItem")
        '
        'VisszaAHQbaToolStripMenuItem
        '
        Me.VisszaAHQbaToolStripMenuItem.Name = "VisszaAHQbaToolStripMenuItem"
        resources.ApplyResources(Me.VisszaAHQbaToolStripMenuItem, "VisszaAHQbaToolStripMenuItem")
        '
        'TávcsőToolStripMenuItem
        '
        Me.TávcsőToolStripMenuItem.Name = "TávcsőToolStripMenuItem"
        resources.ApplyResources(Me.TávcsőToolStripMenuItem, "TávcsőToolStripMenuItem")
        '
        'BetaSapkaToolStripMenuItem
        '
        Me.BetaSapkaToolStripMenuItem.Name = "BetaSapkaToolStripMenuItem"
        resources.ApplyResources(Me.BetaSapkaToolStripMenuItem, "BetaSapkaToolStripMenuItem")
        '
        'GMappájaToolStripMenuItem
        '
        Me.GMappájaToolStripMenuItem.Name = "GMappájaToolStripMenuItem"
        resources.ApplyResources(Me.GMappájaToolStripMenuItem, "GMappájaToolStripMenuItem")
        '
        'FagyiskötényToolStripMenuItem
        '
        Me.FagyiskötényToolStripMenuItem.Name = "FagyiskötényToolStripMenuItem"
        resources.ApplyResources(Me.FagyiskötényToolStripMenuItem, "FagyiskötényToolStripMenuItem")
        '
        'IdegenvezetőSapiToolStripMenuItem
        '
        Me.IdegenvezetőSapiToolStripMenuItem.Name = "IdegenvezetőSapiToolStripMenuItem"
        resources.ApplyResources(Me.IdegenvezetőSapiToolStripMenuItem, "IdegenvezetőSapiToolStripMenuItem")
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HQToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KémtelóToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TávcsőToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BetaSapkaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GMappájaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FagyiskötényToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdegenvezetőSapiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimesNyomdaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents OllóToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CsavarhúzóToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FésűToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisszaAHQbaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IglooToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button5 As System.Windows.Forms.Button

End Class

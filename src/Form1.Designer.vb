<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolBar = New System.Windows.Forms.ToolStrip()
        Me.BackButton = New System.Windows.Forms.ToolStripButton()
        Me.ForwardButton = New System.Windows.Forms.ToolStripButton()
        Me.StopButton = New System.Windows.Forms.ToolStripButton()
        Me.HomeButton = New System.Windows.Forms.ToolStripButton()
        Me.SearchButton = New System.Windows.Forms.ToolStripButton()
        Me.SetupButton = New System.Windows.Forms.ToolStripButton()
        Me.HotspotBar = New System.Windows.Forms.ToolStrip()
        Me.Hotspot1 = New System.Windows.Forms.ToolStripButton()
        Me.Hotspot2 = New System.Windows.Forms.ToolStripButton()
        Me.Hotspot3 = New System.Windows.Forms.ToolStripButton()
        Me.Hotspot4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolBar.SuspendLayout()
        Me.HotspotBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Name = "WebBrowser1"
        '
        'ToolBar
        '
        Me.ToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackButton, Me.ForwardButton, Me.StopButton, Me.HomeButton, Me.SearchButton, Me.SetupButton})
        Me.ToolBar.Name = "ToolBar"
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Text = "Back"
        Me.ForwardButton.Name = "ForwardButton"
        Me.ForwardButton.Text = "Foward"
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Text = "Stop"
        Me.HomeButton.Name = "HomeButton"
        Me.HomeButton.Text = "Home"
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Text = "Search"
        Me.SetupButton.Name = "SetupButton"
        Me.SetupButton.Text = "Setup"
        '
        'HotspotBar
        '
        Me.HotspotBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Hotspot1, Me.Hotspot2, Me.Hotspot3, Me.Hotspot4})
        Me.HotspotBar.Name = "HotspotBar"
        Me.Hotspot1.Name = "Hotspot1"
        Me.Hotspot2.Name = "Hotspot2"
        Me.Hotspot3.Name = "Hotspot3"
        Me.Hotspot4.Name = "Hotspot4"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.HotspotBar)
        Me.Controls.Add(Me.ToolBar)
        Me.Name = "Form1"
        Me.Text = "Browser"
        Me.ToolBar.ResumeLayout(False)
        Me.ToolBar.PerformLayout()
        Me.HotspotBar.ResumeLayout(False)
        Me.HotspotBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents BackButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ForwardButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StopButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HomeButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SearchButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SetupButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents HotspotBar As System.Windows.Forms.ToolStrip
    Friend WithEvents Hotspot1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Hotspot2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Hotspot3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Hotspot4 As System.Windows.Forms.ToolStripButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashForm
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
        Me.MainPanel = New System.Windows.Forms.Panel
        Me.ContentPanel = New DevExpress.XtraEditors.PanelControl
        Me.ProgressBar = New DevExpress.XtraEditors.MarqueeProgressBarControl
        Me.MessageLabel = New DevExpress.XtraEditors.LabelControl
        Me.Browser = New System.Windows.Forms.WebBrowser
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl
        Me.MainPanel.SuspendLayout()
        CType(Me.ContentPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContentPanel.SuspendLayout()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.ContentPanel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPanel.Name = CipherStrings.MainPanelName
        Me.MainPanel.Size = New System.Drawing.Size(268, 96)
        Me.MainPanel.TabIndex = 0
        '
        'ContentPanel
        '
        Me.ContentPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.ContentPanel.Appearance.Options.UseBackColor = True
        Me.ContentPanel.Controls.Add(Me.ProgressBar)
        Me.ContentPanel.Controls.Add(Me.MessageLabel)
        Me.ContentPanel.Controls.Add(Me.Browser)
        Me.ContentPanel.Controls.Add(Me.TitleLabel)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.ContentPanel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ContentPanel.LookAndFeel.UseWindowsXPTheme = True
        Me.ContentPanel.Name = CipherStrings.ContentPanelName
        Me.ContentPanel.Size = New System.Drawing.Size(268, 96)
        Me.ContentPanel.TabIndex = 0
        '
        'ProgressBar
        '
        Me.ProgressBar.EditValue = 0
        Me.ProgressBar.Location = New System.Drawing.Point(5, 76)
        Me.ProgressBar.Name = CipherStrings.ProgressBarName
        Me.ProgressBar.Properties.LookAndFeel.SkinName = CipherStrings.SkinName
        Me.ProgressBar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBar.Size = New System.Drawing.Size(258, 14)
        Me.ProgressBar.TabIndex = 168
        '
        'MessageLabel
        '
        Me.MessageLabel.Appearance.Options.UseTextOptions = True
        Me.MessageLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.MessageLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.MessageLabel.Location = New System.Drawing.Point(79, 34)
        Me.MessageLabel.Name = CipherStrings.MessageLabelName
        Me.MessageLabel.Size = New System.Drawing.Size(184, 29)
        Me.MessageLabel.TabIndex = 167
        Me.MessageLabel.Text = CipherStrings.MessageText
        '
        'Browser
        '
        Me.Browser.AllowWebBrowserDrop = False
        Me.Browser.IsWebBrowserContextMenuEnabled = False
        Me.Browser.Location = New System.Drawing.Point(3, 3)
        Me.Browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Browser.Name = CipherStrings.BrowserName
        Me.Browser.ScriptErrorsSuppressed = True
        Me.Browser.ScrollBarsEnabled = False
        Me.Browser.Size = New System.Drawing.Size(54, 51)
        Me.Browser.TabIndex = 166
        '
        'TitleLabel
        '
        Me.TitleLabel.Appearance.Font = New System.Drawing.Font(CipherStrings.FontName, 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.TitleLabel.Appearance.Options.UseFont = True
        Me.TitleLabel.Appearance.Options.UseForeColor = True
        Me.TitleLabel.Location = New System.Drawing.Point(65, 9)
        Me.TitleLabel.Name = CipherStrings.TitleLabelName
        Me.TitleLabel.Size = New System.Drawing.Size(115, 19)
        Me.TitleLabel.TabIndex = 164
        Me.TitleLabel.Text = CipherStrings.TitleText
        '
        'SplashForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(268, 96)
        Me.Controls.Add(Me.MainPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = CipherStrings.FormName
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = CipherStrings.FormText
        Me.TopMost = True
        Me.MainPanel.ResumeLayout(False)
        CType(Me.ContentPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        CType(Me.ProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents ContentPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents MessageLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Browser As System.Windows.Forms.WebBrowser
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBar As DevExpress.XtraEditors.MarqueeProgressBarControl
End Class

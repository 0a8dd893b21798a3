<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.PictureBoxIcon = New System.Windows.Forms.PictureBox()
        Me.LabelFsPath = New System.Windows.Forms.Label()
        Me.TextBoxFsPath = New System.Windows.Forms.TextBox()
        Me.LabelFSEXE = New System.Windows.Forms.Label()
        Me.TextBoxFSEXE = New System.Windows.Forms.TextBox()
        Me.Labelmodpath = New System.Windows.Forms.Label()
        Me.TextBoxmodpath = New System.Windows.Forms.TextBox()
        Me.LabelPlayTimeCaption = New System.Windows.Forms.Label()
        Me.LabelPlayTime = New System.Windows.Forms.Label()
        Me.PanelHeader.SuspendLayout()
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelHeader
        '
        Me.PanelHeader.BackgroundImage = Global.My.Resources.Resources.background_titlebar
        Me.PanelHeader.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelHeader.Controls.Add(Me.PictureBoxIcon)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(400, 32)
        Me.PanelHeader.TabIndex = 0
        '
        'PictureBoxIcon
        '
        Me.PictureBoxIcon.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxIcon.Image = Global.My.Resources.Resources.Icon_titlebar
        Me.PictureBoxIcon.Location = New System.Drawing.Point(4, 4)
        Me.PictureBoxIcon.Name = "PictureBoxIcon"
        Me.PictureBoxIcon.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxIcon.TabIndex = 0
        Me.PictureBoxIcon.TabStop = False
        '
        'LabelFsPath
        '
        Me.LabelFsPath.AutoSize = True
        Me.LabelFsPath.Location = New System.Drawing.Point(12, 48)
        Me.LabelFsPath.Name = "LabelFsPath"
        Me.LabelFsPath.TabIndex = 1
        Me.LabelFsPath.Text = "Game folder:"
        '
        'TextBoxFsPath
        '
        Me.TextBoxFsPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "FsPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFsPath.Location = New System.Drawing.Point(110, 45)
        Me.TextBoxFsPath.Name = "TextBoxFsPath"
        Me.TextBoxFsPath.Size = New System.Drawing.Size(278, 20)
        Me.TextBoxFsPath.TabIndex = 2
        '
        'LabelFSEXE
        '
        Me.LabelFSEXE.AutoSize = True
        Me.LabelFSEXE.Location = New System.Drawing.Point(12, 78)
        Me.LabelFSEXE.Name = "LabelFSEXE"
        Me.LabelFSEXE.TabIndex = 3
        Me.LabelFSEXE.Text = "Game program:"
        '
        'TextBoxFSEXE
        '
        Me.TextBoxFSEXE.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "FSEXE", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFSEXE.Location = New System.Drawing.Point(110, 75)
        Me.TextBoxFSEXE.Name = "TextBoxFSEXE"
        Me.TextBoxFSEXE.Size = New System.Drawing.Size(278, 20)
        Me.TextBoxFSEXE.TabIndex = 4
        '
        'Labelmodpath
        '
        Me.Labelmodpath.AutoSize = True
        Me.Labelmodpath.Location = New System.Drawing.Point(12, 108)
        Me.Labelmodpath.Name = "Labelmodpath"
        Me.Labelmodpath.TabIndex = 5
        Me.Labelmodpath.Text = "Mods folder:"
        '
        'TextBoxmodpath
        '
        Me.TextBoxmodpath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "modpath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxmodpath.Location = New System.Drawing.Point(110, 105)
        Me.TextBoxmodpath.Name = "TextBoxmodpath"
        Me.TextBoxmodpath.Size = New System.Drawing.Size(278, 20)
        Me.TextBoxmodpath.TabIndex = 6
        '
        'LabelPlayTimeCaption
        '
        Me.LabelPlayTimeCaption.AutoSize = True
        Me.LabelPlayTimeCaption.Location = New System.Drawing.Point(12, 138)
        Me.LabelPlayTimeCaption.Name = "LabelPlayTimeCaption"
        Me.LabelPlayTimeCaption.TabIndex = 7
        Me.LabelPlayTimeCaption.Text = "Play time:"
        '
        'LabelPlayTime
        '
        Me.LabelPlayTime.AutoSize = True
        Me.LabelPlayTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "PlayTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelPlayTime.Location = New System.Drawing.Point(110, 138)
        Me.LabelPlayTime.Name = "LabelPlayTime"
        Me.LabelPlayTime.TabIndex = 8
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 170)
        Me.Controls.Add(Me.LabelPlayTime)
        Me.Controls.Add(Me.LabelPlayTimeCaption)
        Me.Controls.Add(Me.TextBoxmodpath)
        Me.Controls.Add(Me.Labelmodpath)
        Me.Controls.Add(Me.TextBoxFSEXE)
        Me.Controls.Add(Me.LabelFSEXE)
        Me.Controls.Add(Me.TextBoxFsPath)
        Me.Controls.Add(Me.LabelFsPath)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "MainForm"
        Me.Text = "FarmingLaunch"
        Me.PanelHeader.ResumeLayout(False)
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxIcon As System.Windows.Forms.PictureBox
    Friend WithEvents LabelFsPath As System.Windows.Forms.Label
    Friend WithEvents TextBoxFsPath As System.Windows.Forms.TextBox
    Friend WithEvents LabelFSEXE As System.Windows.Forms.Label
    Friend WithEvents TextBoxFSEXE As System.Windows.Forms.TextBox
    Friend WithEvents Labelmodpath As System.Windows.Forms.Label
    Friend WithEvents TextBoxmodpath As System.Windows.Forms.TextBox
    Friend WithEvents LabelPlayTimeCaption As System.Windows.Forms.Label
    Friend WithEvents LabelPlayTime As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TargetLabel = New System.Windows.Forms.Label()
        Me.TargetDirTextBox = New System.Windows.Forms.TextBox()
        Me.DestinationLabel = New System.Windows.Forms.Label()
        Me.DestinationDirTextBox = New System.Windows.Forms.TextBox()
        Me.DeleteFolderCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'TargetLabel
        '
        Me.TargetLabel.Image = Global.My.Resources.Resources.akonadi
        Me.TargetLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TargetLabel.Location = New System.Drawing.Point(12, 15)
        Me.TargetLabel.Size = New System.Drawing.Size(130, 20)
        Me.TargetLabel.Text = "Target folder"
        Me.TargetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TargetDirTextBox
        '
        Me.TargetDirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "TargetDir", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TargetDirTextBox.Location = New System.Drawing.Point(148, 15)
        Me.TargetDirTextBox.Size = New System.Drawing.Size(260, 20)
        '
        'DestinationLabel
        '
        Me.DestinationLabel.Image = Global.My.Resources.Resources.akregator
        Me.DestinationLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DestinationLabel.Location = New System.Drawing.Point(12, 45)
        Me.DestinationLabel.Size = New System.Drawing.Size(130, 20)
        Me.DestinationLabel.Text = "Destination folder"
        Me.DestinationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DestinationDirTextBox
        '
        Me.DestinationDirTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "DestinationDir", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DestinationDirTextBox.Location = New System.Drawing.Point(148, 45)
        Me.DestinationDirTextBox.Size = New System.Drawing.Size(260, 20)
        '
        'DeleteFolderCheckBox
        '
        Me.DeleteFolderCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.My.MySettings.Default, "DeleteFolder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DeleteFolderCheckBox.Image = Global.My.Resources.Resources.artikulate
        Me.DeleteFolderCheckBox.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DeleteFolderCheckBox.Location = New System.Drawing.Point(148, 75)
        Me.DeleteFolderCheckBox.Size = New System.Drawing.Size(130, 24)
        Me.DeleteFolderCheckBox.Text = "Delete folder"
        '
        'PictureBox
        '
        Me.PictureBox.Image = Global.My.Resources.Resources.accessories_dictionary
        Me.PictureBox.Location = New System.Drawing.Point(12, 75)
        Me.PictureBox.Size = New System.Drawing.Size(32, 32)
        '
        'MainForm
        '
        Me.BackgroundImage = Global.My.Resources.Resources.NPQoNZL
        Me.ClientSize = New System.Drawing.Size(420, 115)
        Me.Controls.Add(Me.TargetLabel)
        Me.Controls.Add(Me.TargetDirTextBox)
        Me.Controls.Add(Me.DestinationLabel)
        Me.Controls.Add(Me.DestinationDirTextBox)
        Me.Controls.Add(Me.DeleteFolderCheckBox)
        Me.Controls.Add(Me.PictureBox)
        Me.Text = "eBook Processor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents TargetDirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DestinationLabel As System.Windows.Forms.Label
    Friend WithEvents DestinationDirTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeleteFolderCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
End Class

Imports App.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressForm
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
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ProgressPanel = New System.Windows.Forms.Panel()
        Me.ProgressPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(12, 46)
        Me.ProgressBar.Name = StringTable.GetText610()
        Me.ProgressBar.Size = New System.Drawing.Size(308, 23)
        Me.ProgressBar.TabIndex = 0
        '
        'StopButton
        '
        Me.StopButton.Location = New System.Drawing.Point(326, 46)
        Me.StopButton.Name = StringTable.GetText611()
        Me.StopButton.Size = New System.Drawing.Size(85, 23)
        Me.StopButton.TabIndex = 1
        Me.StopButton.Text = StringTable.GetText269()
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(12, 6)
        Me.StatusLabel.Name = StringTable.GetText276()
        Me.StatusLabel.Size = New System.Drawing.Size(399, 34)
        Me.StatusLabel.TabIndex = 2
        Me.StatusLabel.Text = StringTable.GetText30()
        '
        'ProgressPanel
        '
        Me.ProgressPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProgressPanel.Controls.Add(Me.StatusLabel)
        Me.ProgressPanel.Controls.Add(Me.StopButton)
        Me.ProgressPanel.Controls.Add(Me.ProgressBar)
        Me.ProgressPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressPanel.Location = New System.Drawing.Point(0, 0)
        Me.ProgressPanel.Name = StringTable.GetText612()
        Me.ProgressPanel.Size = New System.Drawing.Size(423, 81)
        Me.ProgressPanel.TabIndex = 3
        '
        'ProgressForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 81)
        Me.Controls.Add(Me.ProgressPanel)
        Me.Font = New System.Drawing.Font(StringTable.GetText162(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = StringTable.GetText613()
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Text = StringTable.GetText614()
        Me.TopMost = True
        Me.ProgressPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressPanel As System.Windows.Forms.Panel
End Class

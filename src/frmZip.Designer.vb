<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZip
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFolder = New System.Windows.Forms.TextBox()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.btnFolder = New System.Windows.Forms.Button()
        Me.btnZip = New System.Windows.Forms.Button()
        Me.btnCompress = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Folder = New System.Windows.Forms.FolderBrowserDialog()
        Me.SaveZip = New System.Windows.Forms.SaveFileDialog()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Input directory:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(38, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Zip file:"
        '
        'txtFolder
        '
        Me.txtFolder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txtFolder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystemDirectories
        Me.txtFolder.Location = New System.Drawing.Point(95, 14)
        Me.txtFolder.Name = "txtFolder"
        Me.txtFolder.Size = New System.Drawing.Size(194, 20)
        Me.txtFolder.TabIndex = 0
        '
        'txtZip
        '
        Me.txtZip.Location = New System.Drawing.Point(95, 41)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(194, 20)
        Me.txtZip.TabIndex = 1
        '
        'btnFolder
        '
        Me.btnFolder.Location = New System.Drawing.Point(295, 12)
        Me.btnFolder.Name = "btnFolder"
        Me.btnFolder.Size = New System.Drawing.Size(65, 23)
        Me.btnFolder.TabIndex = 4
        Me.btnFolder.Text = "Select"
        Me.btnFolder.UseVisualStyleBackColor = True
        '
        'btnZip
        '
        Me.btnZip.Location = New System.Drawing.Point(295, 39)
        Me.btnZip.Name = "btnZip"
        Me.btnZip.Size = New System.Drawing.Size(65, 23)
        Me.btnZip.TabIndex = 5
        Me.btnZip.Text = "Select"
        Me.btnZip.UseVisualStyleBackColor = True
        '
        'btnCompress
        '
        Me.btnCompress.Location = New System.Drawing.Point(275, 70)
        Me.btnCompress.Name = "btnCompress"
        Me.btnCompress.Size = New System.Drawing.Size(85, 23)
        Me.btnCompress.TabIndex = 6
        Me.btnCompress.Text = "Compress"
        Me.btnCompress.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 103)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(372, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 7
        '
        'lblStatus
        '
        Me.lblStatus.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(16, 17)
        Me.lblStatus.Text = "..."
        '
        'Folder
        '
        Me.Folder.Description = "Please select the folder!"
        '
        'SaveZip
        '
        Me.SaveZip.DefaultExt = "zip"
        Me.SaveZip.Filter = "Zip files (*.zip)|*.zip"
        '
        'frmZip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(372, 125)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnCompress)
        Me.Controls.Add(Me.btnZip)
        Me.Controls.Add(Me.btnFolder)
        Me.Controls.Add(Me.txtZip)
        Me.Controls.Add(Me.txtFolder)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZip"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Compress files"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFolder As System.Windows.Forms.TextBox
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents btnFolder As System.Windows.Forms.Button
    Friend WithEvents btnZip As System.Windows.Forms.Button
    Friend WithEvents btnCompress As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SaveZip As System.Windows.Forms.SaveFileDialog
End Class

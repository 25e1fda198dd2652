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
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportResultsFromHawkFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportResultsToFlashdriveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CoordinateConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RaceAdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportResultsToolStripMenuItem, Me.ImportResultsFromHawkFileToolStripMenuItem, Me.ExportResultsToFlashdriveToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ImportResultsToolStripMenuItem
        '
        Me.ImportResultsToolStripMenuItem.Name = "ImportResultsToolStripMenuItem"
        Me.ImportResultsToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ImportResultsToolStripMenuItem.Text = "Import Results From File"
        '
        'ImportResultsFromHawkFileToolStripMenuItem
        '
        Me.ImportResultsFromHawkFileToolStripMenuItem.Name = "ImportResultsFromHawkFileToolStripMenuItem"
        Me.ImportResultsFromHawkFileToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ImportResultsFromHawkFileToolStripMenuItem.Text = "import results From Hawk File"
        '
        'ExportResultsToFlashdriveToolStripMenuItem
        '
        Me.ExportResultsToFlashdriveToolStripMenuItem.Name = "ExportResultsToFlashdriveToolStripMenuItem"
        Me.ExportResultsToFlashdriveToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ExportResultsToFlashdriveToolStripMenuItem.Text = "Export Results To Flashdrive"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem, Me.CoordinateConverterToolStripMenuItem, Me.RaceAdminToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'AdminUnionRaceSecretaryOnlyToolStripMenuItem
        '
        Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem.Name = "AdminUnionRaceSecretaryOnlyToolStripMenuItem"
        Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.AdminUnionRaceSecretaryOnlyToolStripMenuItem.Text = "Admin (Union Race Secretary Only)"
        '
        'CoordinateConverterToolStripMenuItem
        '
        Me.CoordinateConverterToolStripMenuItem.Name = "CoordinateConverterToolStripMenuItem"
        Me.CoordinateConverterToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.CoordinateConverterToolStripMenuItem.Text = "Co-ordinate Format Converter"
        '
        'RaceAdminToolStripMenuItem
        '
        Me.RaceAdminToolStripMenuItem.Name = "RaceAdminToolStripMenuItem"
        Me.RaceAdminToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.RaceAdminToolStripMenuItem.Text = "Race Admin"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 706)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanraRen"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoordinateConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportResultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminUnionRaceSecretaryOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportResultsFromHawkFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaceAdminToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportResultsToFlashdriveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class

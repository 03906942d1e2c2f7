<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSytazaSync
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSytazaSync))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CopiedFiles = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SourceBox = New System.Windows.Forms.TextBox()
        Me.SourceBrowse = New System.Windows.Forms.Button()
        Me.Start = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DesBox = New System.Windows.Forms.TextBox()
        Me.DesBrowse = New System.Windows.Forms.Button()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(332, 302)
        Me.TabControl1.TabIndex = 17
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Start)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(324, 276)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Folder Synchronize"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CopiedFiles)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox3.Location = New System.Drawing.Point(3, 187)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(318, 86)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Activity"
        '
        'CopiedFiles
        '
        Me.CopiedFiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CopiedFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CopiedFiles.HorizontalScrollbar = True
        Me.CopiedFiles.Location = New System.Drawing.Point(3, 16)
        Me.CopiedFiles.Name = "CopiedFiles"
        Me.CopiedFiles.Size = New System.Drawing.Size(312, 67)
        Me.CopiedFiles.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SourceBox)
        Me.GroupBox1.Controls.Add(Me.SourceBrowse)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(310, 58)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Source Folder"
        '
        'SourceBox
        '
        Me.SourceBox.BackColor = System.Drawing.SystemColors.Window
        Me.SourceBox.Location = New System.Drawing.Point(15, 22)
        Me.SourceBox.Name = "SourceBox"
        Me.SourceBox.ReadOnly = True
        Me.SourceBox.Size = New System.Drawing.Size(191, 20)
        Me.SourceBox.TabIndex = 0
        '
        'SourceBrowse
        '
        Me.SourceBrowse.Dock = System.Windows.Forms.DockStyle.Right
        Me.SourceBrowse.Location = New System.Drawing.Point(216, 16)
        Me.SourceBrowse.Name = "SourceBrowse"
        Me.SourceBrowse.Size = New System.Drawing.Size(91, 39)
        Me.SourceBrowse.TabIndex = 3
        Me.SourceBrowse.Text = "Browse"
        '
        'Start
        '
        Me.Start.Image = CType(resources.GetObject("Start.Image"), System.Drawing.Image)
        Me.Start.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Start.Location = New System.Drawing.Point(59, 134)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(206, 53)
        Me.Start.TabIndex = 5
        Me.Start.Text = "Start Synchronize"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DesBox)
        Me.GroupBox2.Controls.Add(Me.DesBrowse)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(310, 58)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Destination Folder"
        '
        'DesBox
        '
        Me.DesBox.BackColor = System.Drawing.SystemColors.Window
        Me.DesBox.Location = New System.Drawing.Point(15, 23)
        Me.DesBox.Name = "DesBox"
        Me.DesBox.ReadOnly = True
        Me.DesBox.Size = New System.Drawing.Size(191, 20)
        Me.DesBox.TabIndex = 2
        '
        'DesBrowse
        '
        Me.DesBrowse.Dock = System.Windows.Forms.DockStyle.Right
        Me.DesBrowse.Location = New System.Drawing.Point(216, 16)
        Me.DesBrowse.Name = "DesBrowse"
        Me.DesBrowse.Size = New System.Drawing.Size(91, 39)
        Me.DesBrowse.TabIndex = 4
        Me.DesBrowse.Text = "Browse"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(254, 308)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 18
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSytazaSync
        '
        Me.AcceptButton = Me.Start
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(332, 335)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSytazaSync"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CopiedFiles As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SourceBox As System.Windows.Forms.TextBox
    Friend WithEvents SourceBrowse As System.Windows.Forms.Button
    Friend WithEvents Start As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DesBox As System.Windows.Forms.TextBox
    Friend WithEvents DesBrowse As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class

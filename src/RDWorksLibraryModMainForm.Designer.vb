<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RDWorksLibraryModMainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RDWorksLibraryModMainForm))
        Me.ButtonAddMaterial = New System.Windows.Forms.Button()
        Me.TextBoxParameters = New System.Windows.Forms.TextBox()
        Me.ListBoxMaterials = New System.Windows.Forms.ListBox()
        Me.ButtonDelMaterial = New System.Windows.Forms.Button()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonEditMaterial = New System.Windows.Forms.Button()
        Me.TextBoxNotes = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutRDWorksMLMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelParameters = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpenFileDialogBox = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TextBoxLibraryDescriptor = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UsingRDWorksMLMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonAddMaterial
        '
        Me.ButtonAddMaterial.Location = New System.Drawing.Point(190, 395)
        Me.ButtonAddMaterial.Name = "ButtonAddMaterial"
        Me.ButtonAddMaterial.Size = New System.Drawing.Size(134, 30)
        Me.ButtonAddMaterial.TabIndex = 4
        Me.ButtonAddMaterial.Text = "Add Material"
        Me.ButtonAddMaterial.UseVisualStyleBackColor = True
        '
        'TextBoxParameters
        '
        Me.TextBoxParameters.Location = New System.Drawing.Point(514, 138)
        Me.TextBoxParameters.Multiline = True
        Me.TextBoxParameters.Name = "TextBoxParameters"
        Me.TextBoxParameters.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxParameters.Size = New System.Drawing.Size(227, 251)
        Me.TextBoxParameters.TabIndex = 3
        Me.TextBoxParameters.Text = "Parameters:"
        Me.TextBoxParameters.WordWrap = False
        '
        'ListBoxMaterials
        '
        Me.ListBoxMaterials.FormattingEnabled = True
        Me.ListBoxMaterials.Location = New System.Drawing.Point(12, 138)
        Me.ListBoxMaterials.Name = "ListBoxMaterials"
        Me.ListBoxMaterials.ScrollAlwaysVisible = True
        Me.ListBoxMaterials.Size = New System.Drawing.Size(264, 251)
        Me.ListBoxMaterials.TabIndex = 1
        '
        'ButtonDelMaterial
        '
        Me.ButtonDelMaterial.Location = New System.Drawing.Point(621, 395)
        Me.ButtonDelMaterial.Name = "ButtonDelMaterial"
        Me.ButtonDelMaterial.Size = New System.Drawing.Size(120, 30)
        Me.ButtonDelMaterial.TabIndex = 5
        Me.ButtonDelMaterial.Text = "Delete Material"
        Me.ButtonDelMaterial.UseVisualStyleBackColor = True
        '
        'ButtonCopy
        '
        Me.ButtonCopy.Location = New System.Drawing.Point(345, 395)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(146, 30)
        Me.ButtonCopy.TabIndex = 6
        Me.ButtonCopy.Text = "Copy Material"
        Me.ButtonCopy.UseVisualStyleBackColor = True
        '
        'ButtonEditMaterial
        '
        Me.ButtonEditMaterial.Location = New System.Drawing.Point(12, 395)
        Me.ButtonEditMaterial.Name = "ButtonEditMaterial"
        Me.ButtonEditMaterial.Size = New System.Drawing.Size(159, 30)
        Me.ButtonEditMaterial.TabIndex = 7
        Me.ButtonEditMaterial.Text = "Edit Material"
        Me.ButtonEditMaterial.UseVisualStyleBackColor = True
        '
        'TextBoxNotes
        '
        Me.TextBoxNotes.Location = New System.Drawing.Point(282, 138)
        Me.TextBoxNotes.Multiline = True
        Me.TextBoxNotes.Name = "TextBoxNotes"
        Me.TextBoxNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxNotes.Size = New System.Drawing.Size(226, 251)
        Me.TextBoxNotes.TabIndex = 2
        Me.TextBoxNotes.Text = "Notes:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(753, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.CloseToolStripMenuItem, Me.ImportToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.NewToolStripMenuItem.Text = "New Library"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.OpenToolStripMenuItem.Text = "Open Library"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Enabled = False
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.CloseToolStripMenuItem.Text = "Close "
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutRDWorksMLMToolStripMenuItem, Me.UsingRDWorksMLMToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'AboutRDWorksMLMToolStripMenuItem
        '
        Me.AboutRDWorksMLMToolStripMenuItem.Name = "AboutRDWorksMLMToolStripMenuItem"
        Me.AboutRDWorksMLMToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AboutRDWorksMLMToolStripMenuItem.Text = "About RDWorks MLM"
        '
        'LabelParameters
        '
        Me.LabelParameters.AutoSize = True
        Me.LabelParameters.Location = New System.Drawing.Point(520, 122)
        Me.LabelParameters.Name = "LabelParameters"
        Me.LabelParameters.Size = New System.Drawing.Size(63, 13)
        Me.LabelParameters.TabIndex = 8
        Me.LabelParameters.Text = "Parameters:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(286, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Notes:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Materials:"
        '
        'OpenFileDialogBox
        '
        Me.OpenFileDialogBox.FileName = "OpenFileDialogBox"
        '
        'TextBoxLibraryDescriptor
        '
        Me.TextBoxLibraryDescriptor.Location = New System.Drawing.Point(12, 47)
        Me.TextBoxLibraryDescriptor.Multiline = True
        Me.TextBoxLibraryDescriptor.Name = "TextBoxLibraryDescriptor"
        Me.TextBoxLibraryDescriptor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxLibraryDescriptor.Size = New System.Drawing.Size(729, 72)
        Me.TextBoxLibraryDescriptor.TabIndex = 11
        Me.TextBoxLibraryDescriptor.Text = "Library Description:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Description:"
        '
        'UsingRDWorksMLMToolStripMenuItem
        '
        Me.UsingRDWorksMLMToolStripMenuItem.Name = "UsingRDWorksMLMToolStripMenuItem"
        Me.UsingRDWorksMLMToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.UsingRDWorksMLMToolStripMenuItem.Text = "Using RDWorks MLM"
        '
        'RDWorksLibraryModMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 437)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxLibraryDescriptor)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelParameters)
        Me.Controls.Add(Me.TextBoxNotes)
        Me.Controls.Add(Me.ButtonEditMaterial)
        Me.Controls.Add(Me.ButtonCopy)
        Me.Controls.Add(Me.ButtonDelMaterial)
        Me.Controls.Add(Me.ListBoxMaterials)
        Me.Controls.Add(Me.TextBoxParameters)
        Me.Controls.Add(Me.ButtonAddMaterial)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "RDWorksLibraryModMainForm"
        Me.Text = "RDWorks Material Library Modifier"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonAddMaterial As System.Windows.Forms.Button
    Friend WithEvents TextBoxParameters As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxMaterials As System.Windows.Forms.ListBox
    Friend WithEvents ButtonDelMaterial As System.Windows.Forms.Button
    Friend WithEvents ButtonCopy As System.Windows.Forms.Button
    Friend WithEvents ButtonEditMaterial As System.Windows.Forms.Button
    Friend WithEvents TextBoxNotes As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelParameters As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutRDWorksMLMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialogBox As System.Windows.Forms.OpenFileDialog
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TextBoxLibraryDescriptor As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UsingRDWorksMLMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class

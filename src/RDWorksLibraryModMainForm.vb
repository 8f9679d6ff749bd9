''' <summary>
''' Loads, edits and writes a sectioned text library of materials. Lines before the first bracketed
''' header form a free-text descriptor, each "[name]" header starts a material, "Note="/"Notes="
''' lines hold its notes, and other non-blank lines hold its parameters. Each material is a
''' ListBoxMaterials entry plus a pair of read-only text boxes created at run time, stacked at fixed
''' positions and kept in two parallel arrays whose indexes follow the list box indexes. Selecting
''' an entry brings its pair to the front, and the material dialog is used for adding, copying and
''' editing. Save and Save As rebuild the file from the descriptor box, the list names and the array
''' texts, and FileOpened remembers the path that Save reuses.
''' </summary>
Public Class RDWorksLibraryModMainForm
    ''' <summary>
    ''' Element i is meant to hold the notes box for ListBoxMaterials item i. The array starts with
    ''' one empty slot, which the first header read or the first material added fills at index 0.
    ''' </summary>
    Dim arrTextBoxNotes(0) As TextBox
    Dim arrTextBoxParameters(0) As TextBox
    ''' <summary>
    ''' Full path of the library last opened or saved. Save writes straight to it unless it is
    ''' empty; Close empties it, Open and Save As set it.
    ''' </summary>
    Dim FileOpened As String
    ''' <summary>
    ''' Public flag set to True for the span of EditMaterial, from before the dialog is filled until
    ''' after it returns.
    ''' </summary>
    Public EditingMaterial As Boolean = False

    ''' <summary>
    ''' Attached to TextChanged on every text box created at run time. The body is empty, so
    ''' changing those boxes' text triggers nothing further.
    ''' </summary>
    Private Sub TextChangedEvent(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Blanks and disables the designer-placed notes and parameters boxes. The per-material boxes
    ''' created later are separate controls added on top of the form.
    ''' </summary>
    Private Sub RDWorksLibraryModMainForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBoxNotes.Text = ""
        TextBoxNotes.Enabled = False
        TextBoxParameters.Text = ""
        TextBoxParameters.Enabled = False
        TextBoxLibraryDescriptor.Text = ""
        ' Asks the application framework to keep the splash screen up for at least 5000
        ' milliseconds.
        My.Application.MinimumSplashScreenDisplayTime = 5000

    End Sub

    Private Sub RDWorksLibraryModMainForm_Load()

    End Sub

    ''' <summary>
    ''' Clears the list and descriptor, then reads a chosen library line by line. Boxes are created
    ''' per header, and each following line is routed to the descriptor, notes or parameters.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        SaveToolStripMenuItem.Enabled = True
        ListBoxMaterials.Items.Clear()
        TextBoxLibraryDescriptor.Text = ""
        With OpenFileDialogBox
            .FileName = "Param.lib"
            .Title = "Open a Parameter Library..."
            .InitialDirectory = Application.StartupPath
            .Filter = "Library Files|*.lib"
        End With
        If OpenFileDialogBox.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim objReader As System.IO.StreamReader
            Dim strLine As String
            Dim lngLineCount As Integer
            Dim index As Integer
            Dim linepart As String
            Dim OurControl As TextBox
            Try
                ' FileOpened is set as soon as the reader opens, before parsing, so a later Save
                ' targets this path even if parsing fails part way.
                objReader = New System.IO.StreamReader(OpenFileDialogBox.FileName)
                FileOpened = OpenFileDialogBox.FileName
                strLine = Nothing
                lngLineCount = 0
                ' Holds the header count minus one, and so indexes the material being filled. A
                ' value of -1 means no header has been seen and lines belong to the descriptor
                ' preamble.
                index = -1
                ' Peek returns -1 only at end of stream, so a final line without a trailing line
                ' break is still read.
                Do While objReader.Peek() <> -1
                    ' Get Line Data 
                    strLine = objReader.ReadLine().Trim(" ")
                    ' Increment Line Counter 
                    lngLineCount = lngLineCount + 1
                    ' Parse Line 
                    ListBoxMaterials.Visible = True
                    TextBoxNotes.Visible = True
                    TextBoxParameters.Visible = True
                    If strLine.StartsWith("[") = True Then
                        index = index + 1
                        ' Trim removes every leading "[" and trailing "]", so "[Acrylic 3mm]"
                        ' becomes "Acrylic 3mm" and "[[X]]" becomes "X".
                        linepart = strLine.Trim("[").Trim("]")
                        ListBoxMaterials.Items.Add(linepart)

                        ' ReDim Preserve sets the upper bound to index and keeps existing
                        ' references. For index 0 the array already has that size, so the first
                        ' material fills the initial empty slot.
                        ReDim Preserve arrTextBoxParameters(index)  ' Grow one more array element
                        ' Every material's parameters box has the same size and location, so only
                        ' the one brought to the front is seen.
                        OurControl = New TextBox
                        OurControl.Name = "txtBoxParameters" & index.ToString
                        OurControl.Multiline = True
                        OurControl.ReadOnly = True
                        OurControl.Visible = True
                        OurControl.ScrollBars = ScrollBars.Vertical
                        OurControl.Width = 227
                        OurControl.Height = 251
                        OurControl.Location = New Point(514, 138)
                        Me.Controls.Add(OurControl)
                        arrTextBoxParameters(index) = OurControl
                        AddHandler OurControl.TextChanged, AddressOf TextChangedEvent

                        ReDim Preserve arrTextBoxNotes(index)  ' Grow one more array element
                        OurControl = New TextBox
                        OurControl.Name = "txtBoxNotes" & index.ToString
                        OurControl.Multiline = True
                        OurControl.ReadOnly = True
                        OurControl.Visible = True
                        OurControl.ScrollBars = ScrollBars.Vertical
                        OurControl.Width = 226
                        OurControl.Height = 251
                        OurControl.Location = New Point(282, 138)
                        Me.Controls.Add(OurControl)
                        arrTextBoxNotes(index) = OurControl
                        AddHandler OurControl.TextChanged, AddressOf TextChangedEvent
                        ' Selecting the new entry raises SelectedIndexChanged, which brings this
                        ' pair to the front while the material's lines are appended.
                        ListBoxMaterials.SetSelected(index, True)
                    Else
                        ' Before the first header, non-blank lines go to the descriptor and blank
                        ' ones reach the empty-string branch. That branch order keeps the arrays
                        ' from being indexed with -1.
                        If index < 0 And strLine.Length > 0 Then
                            TextBoxLibraryDescriptor.AppendText(strLine & vbCrLf)
                        ElseIf strLine.StartsWith("Notes=") = True Or strLine.StartsWith("notes=") = True Then
                            ' Drops the six-character prefix, so "Notes=Cut slowly" appends "Cut
                            ' slowly" plus a line break.
                            arrTextBoxNotes(index).AppendText(strLine.Substring(6) & vbCrLf)
                        ElseIf strLine.StartsWith("Note=") = True Or strLine.StartsWith("note=") = True Then
                            ' Drops the five-character prefix. A bare "Note=" appends just a line
                            ' break, which is what Save writes for an empty notes box.
                            arrTextBoxNotes(index).AppendText(strLine.Substring(5) & vbCrLf)
                        ElseIf strLine = "" Then
                            'do nothing
                        Else
                            ' Any other line after a header is kept as read, apart from trimmed
                            ' spaces, one per line in the current parameters box. Tabs are not
                            ' trimmed, because Trim(" ") removes only spaces.
                            arrTextBoxParameters(index).AppendText(strLine & vbCrLf)
                        End If
                    End If
                Loop
                objReader.Close()
                CloseToolStripMenuItem.Enabled = True
                ' SafeFileName gives the name without its folder.
                Me.Text = "RDWorks Material Library Modifier: " & OpenFileDialogBox.SafeFileName
            Catch ex As Exception
                ' Any exception while opening or parsing ends up here. Materials and text already
                ' added before the failure remain in the list and boxes.
                MsgBox("Error parsing file or file could not be opened." & vbCrLf & "Error message:" & vbCrLf & vbCrLf & ex.Message, , "File Could Not Be Opened!")
            End Try
        End If
        ' Lets pending paint and input messages run before the handler returns.
        Application.DoEvents()
    End Sub

    Private Sub AboutRDWorksMLMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutRDWorksMLMToolStripMenuItem.Click
        ' Static keeps the string between clicks of the menu item.
        Static Strings_Version1 As String
        ' IsNetworkDeployed is true for a ClickOnce-deployed copy, whose deployment version is
        ' then read; otherwise the assembly version is used.
        If (System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed) Then
            With System.Deployment.Application.ApplicationDeployment.CurrentDeployment
                Strings_Version1 = .CurrentVersion.ToString
            End With
        Else
            Strings_Version1 = My.Application.Info.Version.ToString
        End If
        Strings_Version1 = My.Application.Info.Version.ToString
        MessageBox.Show("RDWorks Material Library Modifier:" & vbCrLf & "    Written by: Jane Doe" & vbCrLf & "    Company: www.sampleengraving.example, (555)-010-0199" & vbCrLf & "                                     jane@sampleengraving.example" & vbCrLf & "    Beta Version: " & Strings_Version1 & vbCrLf & "    FREE for distribution under General Public License for non-Profit use.", "About This Software:")
    End Sub

    ''' <summary>
    ''' Writes the library in the layout that Open reads. With no remembered path it prompts like
    ''' Save As, using a default name; otherwise it overwrites FileOpened without asking.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If FileOpened = "" Then
            With SaveFileDialog1
                .FileName = "NewParam.lib"
                .Title = "SaveAs a Parameter Library..."
                .InitialDirectory = Application.StartupPath
                .Filter = "Library Files|*.lib"
            End With

            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim objWriter As System.IO.StreamWriter
                Dim strLine As String
                Dim lngLineCount As Integer
                Dim index As Integer
                Try
                    objWriter = New System.IO.StreamWriter(SaveFileDialog1.FileName)
                    ' Remembering the chosen path makes the next Save skip the dialog.
                    FileOpened = SaveFileDialog1.FileName

                    strLine = Nothing
                    lngLineCount = 0
                    index = -1
                    ' The descriptor is written as-is. Open appended each preamble line with
                    ' vbCrLf, so a loaded descriptor already ends in a line break before the first
                    ' header.
                    objWriter.Write(TextBoxLibraryDescriptor.Text)
                    For index = 0 To ListBoxMaterials.Items.Count - 1

                        ' Selecting each entry makes ListBoxMaterials.Text return that entry's
                        ' name. As a side effect, the last material is left selected and in front
                        ' when the loop ends.
                        ListBoxMaterials.SetSelected(index, True)
                        objWriter.Write("[" & ListBoxMaterials.Text & "]" & vbCrLf)
                        ' Trailing line breaks are cut, and each remaining line break gains the
                        ' prefix. Notes "a" & vbCrLf & "b" & vbCrLf are written as "Note=a", CrLf,
                        ' "Note=b", CrLf; empty notes give a lone "Note=" line.
                        objWriter.Write("Note=" & arrTextBoxNotes(index).Text.TrimEnd(ControlChars.Cr, ControlChars.Lf).Replace(vbLf, vbLf & "Note=") & vbCrLf)
                        ' Text loaded by Open ends in vbCrLf, so the extra vbCrLf leaves a blank
                        ' line between materials, which Open skips on reading.
                        objWriter.Write(arrTextBoxParameters(index).Text & vbCrLf)
                    Next

                    Application.DoEvents()

                    objWriter.Close()
                    Me.Text = "RDWorks Material Library Modifier: " & SaveFileDialog1.FileName

                Catch ex As Exception
                    MsgBox("The file specified could not be opened." & vbCrLf & "Error message:" & vbCrLf & vbCrLf & ex.Message, , "File Could Not Be Opened!")
                End Try
            End If
        Else
            Dim objWriter As System.IO.StreamWriter
            Dim strLine As String
            Dim lngLineCount As Integer
            Dim index As Integer
            Try
                ' StreamWriter on an existing path replaces its contents.
                objWriter = New System.IO.StreamWriter(FileOpened)

                strLine = Nothing
                lngLineCount = 0
                index = -1
                objWriter.Write(TextBoxLibraryDescriptor.Text)
                For index = 0 To ListBoxMaterials.Items.Count - 1

                    ListBoxMaterials.SetSelected(index, True)
                    objWriter.Write("[" & ListBoxMaterials.Text & "]" & vbCrLf)
                    ' Same record layout as the dialog branch, one header, notes and parameters
                    ' per list entry in list order.
                    objWriter.Write("Note=" & arrTextBoxNotes(index).Text.TrimEnd(ControlChars.Cr, ControlChars.Lf).Replace(vbLf, vbLf & "Note=") & vbCrLf)
                    objWriter.Write(arrTextBoxParameters(index).Text & vbCrLf)
                Next

                Application.DoEvents()

                objWriter.Close()
                ' Only the file name is shown here, while the dialog branch shows the full path.
                Me.Text = "RDWorks Material Library Modifier: " & System.IO.Path.GetFileName(FileOpened)

            Catch ex As Exception
                MsgBox("The file specified could not be opened." & vbCrLf & "Error message:" & vbCrLf & vbCrLf & ex.Message, , "File Could Not Be Opened!")
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Appends the materials of another library after the current ones without clearing anything.
    ''' FileOpened is left unchanged, so Save still targets the file opened earlier.
    ''' </summary>
    Private Sub ImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportToolStripMenuItem.Click

        SaveToolStripMenuItem.Enabled = True
        With OpenFileDialogBox
            .FileName = "Param.lib"
            .Title = "Open a Parameter Library..."
            .InitialDirectory = Application.StartupPath
            .Filter = "Library Files|*.lib"
        End With
        If OpenFileDialogBox.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim objReader As System.IO.StreamReader
            Dim strLine As String
            Dim lngLineCount As Integer
            Dim index As Integer
            Dim linepart As String
            Dim OurControl As TextBox
            Try
                objReader = New System.IO.StreamReader(OpenFileDialogBox.FileName)
                strLine = Nothing
                lngLineCount = 0
                index = -1

                ' Index starts at the last existing slot, so the first imported header lands just
                ' after it. With 3 materials loaded, index starts at 2 and the first header makes
                ' it 3.
                index = ListBoxMaterials.Items.Count - 1
                ' Count before the import. While index is still below it, no header from this file
                ' has been read yet.
                Dim firstImported As Integer = ListBoxMaterials.Items.Count

                Do While objReader.Peek() <> -1
                    ' Get Line Data 
                    strLine = objReader.ReadLine().Trim(" ")
                    ' Increment Line Counter 
                    lngLineCount = lngLineCount + 1
                    ' Parse Line 
                    ListBoxMaterials.Visible = True
                    TextBoxNotes.Visible = True
                    TextBoxParameters.Visible = True
                    If strLine.StartsWith("[") = True Then
                        index = index + 1
                        linepart = strLine.Trim("[").Trim("]")
                        ListBoxMaterials.Items.Add(linepart)

                        ReDim Preserve arrTextBoxParameters(index)  ' Grow one more array element
                        OurControl = New TextBox
                        OurControl.Name = "txtBoxParameters" & index.ToString
                        OurControl.Multiline = True
                        OurControl.ReadOnly = True
                        OurControl.Visible = True
                        OurControl.ScrollBars = ScrollBars.Vertical
                        OurControl.Width = 227
                        OurControl.Height = 251
                        OurControl.Location = New Point(514, 138)
                        Me.Controls.Add(OurControl)
                        arrTextBoxParameters(index) = OurControl
                        AddHandler OurControl.TextChanged, AddressOf TextChangedEvent

                        ReDim Preserve arrTextBoxNotes(index)  ' Grow one more array element
                        OurControl = New TextBox
                        OurControl.Name = "txtBoxNotes" & index.ToString
                        OurControl.Multiline = True
                        OurControl.ReadOnly = True
                        OurControl.Visible = True
                        OurControl.ScrollBars = ScrollBars.Vertical
                        OurControl.Width = 226
                        OurControl.Height = 251
                        OurControl.Location = New Point(282, 138)
                        Me.Controls.Add(OurControl)
                        arrTextBoxNotes(index) = OurControl
                        AddHandler OurControl.TextChanged, AddressOf TextChangedEvent
                        ListBoxMaterials.SetSelected(index, True)
                        ' Processing pending messages after each header keeps the window
                        ' repainting during a long import.
                        Application.DoEvents()
                    Else
                        ' Preamble lines of the imported file are appended to the existing
                        ' descriptor. With 3 materials loaded, index stays 2 until the first
                        ' header, so 2 < 3 routes them there.
                        If index < firstImported And strLine.Length > 0 Then
                            TextBoxLibraryDescriptor.AppendText(strLine & vbCrLf)
                        ElseIf strLine.StartsWith("Notes=") = True Or strLine.StartsWith("notes=") = True Then
                            arrTextBoxNotes(index).AppendText(strLine.Substring(6) & vbCrLf)
                            Application.DoEvents()
                        ElseIf strLine.StartsWith("Note=") = True Or strLine.StartsWith("note=") = True Then
                            arrTextBoxNotes(index).AppendText(strLine.Substring(5) & vbCrLf)
                            Application.DoEvents()
                        ElseIf strLine = "" Then
                            Application.DoEvents()

                        Else
                            arrTextBoxParameters(index).AppendText(strLine & vbCrLf)
                            Application.DoEvents()
                        End If
                    End If
                Loop
                objReader.Close()
                CloseToolStripMenuItem.Enabled = True
            Catch ex As Exception
                MsgBox("Error parsing imported file or file could not be opened." & vbCrLf & "Error message:" & vbCrLf & vbCrLf & ex.Message, , "File Could Not Be Opened!")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Empties the path, the descriptor and the list, and resets the menu items so Save and Close
    ''' are disabled until another library is opened or imported.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        FileOpened = ""
        TextBoxLibraryDescriptor.Text = ""
        ' Slot 0's pair is blanked and raised so that the boxes left on top show no leftover text.
        arrTextBoxNotes(0).Select()
        arrTextBoxNotes(0).Text = ""
        arrTextBoxNotes(0).BringToFront()
        ' ReDim Preserve with upper bound 1 leaves two slots in each array, indexes 0 and 1,
        ' keeping their references.
        ReDim Preserve arrTextBoxNotes(1)
        arrTextBoxParameters(0).Select()
        arrTextBoxParameters(0).Text = ""
        arrTextBoxParameters(0).BringToFront()
        arrTextBoxParameters(0).BringToFront()
        ReDim Preserve arrTextBoxParameters(1)
        ListBoxMaterials.Items.Clear()
        SaveToolStripMenuItem.Enabled = False
        CloseToolStripMenuItem.Enabled = False
        Me.Text = "RDWorks Material Library Modifier "
    End Sub

    ''' <summary>
    ''' Always prompts for a path. On success FileOpened becomes that path, so later plain Saves
    ''' write there.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        With SaveFileDialog1
            .FileName = "*.lib"
            .Title = "SaveAs a Parameter Library..."
            .InitialDirectory = Application.StartupPath
            .Filter = "Library Files|*.lib"
        End With

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim objWriter As System.IO.StreamWriter
            Dim strLine As String
            Dim lngLineCount As Integer
            Dim index As Integer
            Try
                objWriter = New System.IO.StreamWriter(SaveFileDialog1.FileName)
                ' Set before writing, so the path is remembered even if a later write throws.
                FileOpened = SaveFileDialog1.FileName

                strLine = Nothing
                lngLineCount = 0
                index = -1
                objWriter.Write(TextBoxLibraryDescriptor.Text)
                For index = 0 To ListBoxMaterials.Items.Count - 1

                    ListBoxMaterials.SetSelected(index, True)
                    objWriter.Write("[" & ListBoxMaterials.Text & "]" & vbCrLf)
                    ' Same notes encoding as Save, with one "Note=" prefix per line.
                    objWriter.Write("Note=" & arrTextBoxNotes(index).Text.TrimEnd(ControlChars.Cr, ControlChars.Lf).Replace(vbLf, vbLf & "Note=") & vbCrLf)
                    objWriter.Write(arrTextBoxParameters(index).Text & vbCrLf)
                Next

                Application.DoEvents()

                objWriter.Close()
                Me.Text = "RDWorks Material Library Modifier: " & SaveFileDialog1.FileName

            Catch ex As Exception
                MsgBox("The file specified could not be opened." & vbCrLf & "Error message:" & vbCrLf & vbCrLf & ex.Message, , "File Could Not Be Opened!")
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Double-clicking an entry opens the edit dialog for the selected material.
    ''' </summary>
    Private Sub ListBoxMaterials_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ListBoxMaterials.MouseDoubleClick
        EditMaterial()
    End Sub

    ''' <summary>
    ''' When the selection is cleared, SelectedIndex is -1 and indexing the arrays throws. The empty
    ''' Catch swallows that and leaves the boxes as they were.
    ''' </summary>
    Private Sub ListBoxMaterials_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxMaterials.SelectedIndexChanged
        Try
            arrTextBoxParameters(ListBoxMaterials.SelectedIndex).BringToFront()
            arrTextBoxNotes(ListBoxMaterials.SelectedIndex).BringToFront()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Performs the same reset as Close, except that FileOpened is not touched. Each array reset
    ''' has its own Try, so a failure such as slot 0 still holding Nothing on a fresh form is
    ''' reported in a message box and the rest still runs.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        TextBoxLibraryDescriptor.Text = ""

        Try
            arrTextBoxNotes(0).Select()
            arrTextBoxNotes(0).Text = ""
            arrTextBoxNotes(0).BringToFront()
            ReDim Preserve arrTextBoxNotes(1)
        Catch ex As Exception
            MsgBox("Source code failed within section -NewToolStripMenu- Notes reset" & vbCrLf & ex.Message)
        End Try

        Try
            arrTextBoxParameters(0).Select()
            arrTextBoxParameters(0).Text = ""
            arrTextBoxParameters(0).BringToFront()
            arrTextBoxParameters(0).BringToFront()

            ReDim Preserve arrTextBoxParameters(1)
        Catch ex As Exception
            MsgBox("source code failed within section -NewToolStripMenu- Parameters reset" & vbCrLf & ex.Message)
        End Try

        ListBoxMaterials.Items.Clear()
        SaveToolStripMenuItem.Enabled = False
        CloseToolStripMenuItem.Enabled = False
        Me.Text = "RDWorks Material Library Modifier "
    End Sub

    Private Sub ButtonAddMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddMaterial.Click
        ' Static locals keep their values between clicks; each one is reassigned before it is
        ' read.
        Static index As Integer = -1
        Static OurControl As TextBox
        Static Material As String
        Static Notes As String
        Static Parameters As String
        ' With materials present, the first material's parameters prefill the dialog as a starting
        ' template.
        If ListBoxMaterials.Items.Count > 0 Then
            FormMaterial.TextBoxMaterial.Text = "NewMaterial"
            FormMaterial.TextBoxNotes.Text = "NewNotes"
            FormMaterial.TextBoxParameters.Text = arrTextBoxParameters(0).Text
        Else
            FormMaterial.TextBoxMaterial.Text = "NewMaterial"
            FormMaterial.TextBoxNotes.Text = "Notes"
            FormMaterial.TextBoxParameters.Text = ""
        End If
        ' Only DialogResult.Yes commits. Any other result, Cancel included, leaves the list and
        ' arrays unchanged.
        Dim result = FormMaterial.ShowDialog(Me)
        If result = Windows.Forms.DialogResult.Yes Then
            Material = FormMaterial.TextBoxMaterial.Text
            Notes = FormMaterial.TextBoxNotes.Text
            Parameters = FormMaterial.TextBoxParameters.Text
            ListBoxMaterials.Items.Add(Material)
            ' The new entry is last in the list, so both arrays grow to that upper bound to give
            ' it a slot.
            index = ListBoxMaterials.Items.Count - 1
            ReDim Preserve arrTextBoxParameters(index)  ' Grow one more array element
            OurControl = New TextBox
            OurControl.Name = "txtBoxParameters" & index.ToString
            OurControl.Multiline = True
            OurControl.ReadOnly = True
            OurControl.Visible = True
            OurControl.ScrollBars = ScrollBars.Vertical
            OurControl.Width = 227
            OurControl.Height = 251
            OurControl.Location = New Point(514, 138)
            Me.Controls.Add(OurControl)
            arrTextBoxParameters(index) = OurControl
            AddHandler OurControl.TextChanged, AddressOf TextChangedEvent

            ReDim Preserve arrTextBoxNotes(index)  ' Grow one more array element
            OurControl = New TextBox
            OurControl.Name = "txtBoxNotes" & index.ToString
            OurControl.Multiline = True
            OurControl.ReadOnly = True
            OurControl.Visible = True
            OurControl.ScrollBars = ScrollBars.Vertical
            OurControl.Width = 226
            OurControl.Height = 251
            OurControl.Location = New Point(282, 138)
            Me.Controls.Add(OurControl)
            arrTextBoxNotes(index) = OurControl
            AddHandler OurControl.TextChanged, AddressOf TextChangedEvent

            ' Selection brings the new, still empty pair to the front, and the dialog's text is
            ' then placed in it.
            ListBoxMaterials.SetSelected(index, True)
            arrTextBoxNotes(index).Text = Notes
            arrTextBoxParameters(index).Text = Parameters
            Application.DoEvents()
        ElseIf result = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub

    Private Sub ButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click
        Static index As Integer = -1
        Static OurControl As TextBox
        Static Material As String
        Static Notes As String
        Static Parameters As String
        If ListBoxMaterials.Items.Count > 0 Then
            FormMaterial.TextBoxMaterial.Text = "NewMaterial"
            ' Prefills the dialog with the selected material's notes and parameters, so Yes adds a
            ' renamed duplicate at the end of the list.
            FormMaterial.TextBoxNotes.Text = arrTextBoxNotes(ListBoxMaterials.SelectedIndex).Text
            FormMaterial.TextBoxParameters.Text = arrTextBoxParameters(ListBoxMaterials.SelectedIndex).Text
        Else
            FormMaterial.TextBoxMaterial.Text = "NewMaterial"
            FormMaterial.TextBoxNotes.Text = "Notes"
            ' With an empty list there is nothing to copy, so placeholder text is shown instead.
            FormMaterial.TextBoxParameters.Text = "Params"
        End If
        Dim result = FormMaterial.ShowDialog(Me)
        If result = Windows.Forms.DialogResult.Yes Then
            Material = FormMaterial.TextBoxMaterial.Text
            Notes = FormMaterial.TextBoxNotes.Text
            Parameters = FormMaterial.TextBoxParameters.Text
            ListBoxMaterials.Items.Add(Material)
            index = ListBoxMaterials.Items.Count - 1
            ReDim Preserve arrTextBoxParameters(index)  ' Grow one more array element
            OurControl = New TextBox
            OurControl.Name = "txtBoxParameters" & index.ToString
            OurControl.Multiline = True
            OurControl.ReadOnly = True
            OurControl.Visible = True
            OurControl.ScrollBars = ScrollBars.Vertical
            OurControl.Width = 227
            OurControl.Height = 251
            OurControl.Location = New Point(514, 138)
            Me.Controls.Add(OurControl)
            arrTextBoxParameters(index) = OurControl
            AddHandler OurControl.TextChanged, AddressOf TextChangedEvent

            ReDim Preserve arrTextBoxNotes(index)  ' Grow one more array element
            OurControl = New TextBox
            OurControl.Name = "txtBoxNotes" & index.ToString
            OurControl.Multiline = True
            OurControl.ReadOnly = True
            OurControl.Visible = True
            OurControl.ScrollBars = ScrollBars.Vertical
            OurControl.Width = 226
            OurControl.Height = 251
            OurControl.Location = New Point(282, 138)
            Me.Controls.Add(OurControl)
            arrTextBoxNotes(index) = OurControl
            AddHandler OurControl.TextChanged, AddressOf TextChangedEvent

            ListBoxMaterials.SetSelected(index, True)
            arrTextBoxNotes(index).Text = Notes
            arrTextBoxParameters(index).Text = Parameters
            Application.DoEvents()
        ElseIf result = Windows.Forms.DialogResult.Cancel Then

        End If
    End Sub


    Private Sub ButtonEditMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditMaterial.Click
        EditMaterial()

    End Sub
    ''' <summary>
    ''' Shows the selected material in the dialog and, on Yes, overwrites its name, notes and
    ''' parameters in place without creating controls.
    ''' </summary>
    Private Sub EditMaterial()
        Static index As Integer = -1
        EditingMaterial = True
        Static Material As String
        Static Notes As String
        Static Parameters As String
        If ListBoxMaterials.Items.Count > 0 Then
            ' ListBoxMaterials.Text is the selected entry's display text.
            FormMaterial.TextBoxMaterial.Text = ListBoxMaterials.Text
            FormMaterial.TextBoxNotes.Text = arrTextBoxNotes(ListBoxMaterials.SelectedIndex).Text
            FormMaterial.TextBoxParameters.Text = arrTextBoxParameters(ListBoxMaterials.SelectedIndex).Text
            Dim result = FormMaterial.ShowDialog(Me)
            If result = Windows.Forms.DialogResult.Yes Then
                Material = FormMaterial.TextBoxMaterial.Text
                Notes = FormMaterial.TextBoxNotes.Text
                Parameters = FormMaterial.TextBoxParameters.Text
                index = ListBoxMaterials.SelectedIndex
                ' Assigning through Items(index) replaces the name at the same position, keeping
                ' its pairing with the array slots.
                ListBoxMaterials.Items(index) = Material
                arrTextBoxNotes(index).Text = Notes
                arrTextBoxParameters(index).Text = Parameters
            ElseIf result = Windows.Forms.DialogResult.Cancel Then

            End If
        Else
            ' With an empty list the dialog fields are reset, but the dialog is not shown.
            FormMaterial.TextBoxMaterial.Text = "NewMaterial"
            FormMaterial.TextBoxNotes.Text = "Notes"
            FormMaterial.TextBoxParameters.Text = ""
        End If
        EditingMaterial = False
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Lets Backspace in the list delete the selected material, reusing the delete button's
    ''' handler.
    ''' </summary>
    Private Sub ListBoxMaterials_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ListBoxMaterials.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            ButtonDelMaterial_Click(sender, e)
            ' Marking the key handled stops the list box from processing Backspace itself.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected entry and shifts the texts of later materials one slot forward, so slot
    ''' i again matches list item i.
    ''' </summary>
    Private Sub ButtonDelMaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelMaterial.Click
        Static index As Integer = -1
        Static LastItem As Integer = 0
        If ListBoxMaterials.Items.Count > 0 Then
            index = ListBoxMaterials.SelectedIndex
            ListBoxMaterials.Items.RemoveAt(index)
            ' Removing item 1 of 4 leaves 3 items, and the loop copies the texts of slots 2 and 3
            ' into slots 1 and 2.
            For itemIndex = index To ListBoxMaterials.Items.Count - 1
                arrTextBoxNotes(itemIndex).Text = arrTextBoxNotes(itemIndex + 1).Text
                arrTextBoxParameters(itemIndex).Text = arrTextBoxParameters(itemIndex + 1).Text
            Next
            If ListBoxMaterials.Items.Count > 0 Then
                ' Selecting the first item raises SelectedIndexChanged, which brings that
                ' material's pair to the front.
                ListBoxMaterials.SetSelected(0, True)
            Else
                ' With no items left, slot 0's pair is blanked.
                arrTextBoxNotes(0).Text = ""
                arrTextBoxParameters(0).Text = ""
            End If
        Else
            'do nothing
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Shows a fixed usage message describing what the tool can do with library files.
    ''' </summary>
    Private Sub UsingRDWorksMLMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsingRDWorksMLMToolStripMenuItem.Click
        MessageBox.Show("RDWorks Material Library Modifier.  Written By:" & vbCrLf & "         Jane Doe @ Sample Engraving Co" & vbCrLf & vbCrLf & "    The application is for opening and modifying the materials library for RDWorks V8. " & vbCrLf & vbCrLf & "    This application can open existing libraries, create new libraries, create a backup copy, and import other libraries into your main library." & vbCrLf & vbCrLf & "    The default materials library can normally be found at c:\RDWorksV8\Param.lib." & vbCrLf & vbCrLf & "    * Remember to save the changes to your library file. ", "About This Software:")
    End Sub
End Class

Partial Public Class FormMaterial
    Inherits System.Windows.Forms.Form

    Private Sub ButtonMaterialCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMaterialCancel.Click

        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Hide()
    End Sub

    Private Sub ButtonMaterialSave_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMaterialSave.Click
        Dim index As Integer = RDWorksLibraryModMainForm.ListBoxMaterials.Items.Count - 1
        Static matExists As Boolean
        Static materialLoop As String

        ' Check if we have a duplicate Material Name  
        ' Create a loop for each of the material names
        ' in the materials list box and if the material
        ' is equal to the material that we are checking
        ' then set it to true

        matExists = False
        index = RDWorksLibraryModMainForm.ListBoxMaterials.Items.Count - 1

        ' With an empty list index is -1 and the loop never runs, so the name is accepted.
        For materialCounter As Integer = 0 To index
            materialLoop = RDWorksLibraryModMainForm.ListBoxMaterials.Items(materialCounter)

            ' Equals is case-sensitive, so names differing only in case do not count as
            ' duplicates. While editing, the material's own entry is not one.
            If materialLoop.Equals(TextBoxMaterial.Text) And Not (RDWorksLibraryModMainForm.EditingMaterial And materialCounter = RDWorksLibraryModMainForm.ListBoxMaterials.SelectedIndex) Then
                matExists = True
            End If
        Next

        If matExists = True Then
            MsgBox("A material with the same name already exists.  Please rename the material.")
        Else
            ' Yes tells the caller to save. Hide keeps the form's values readable.
            DialogResult = System.Windows.Forms.DialogResult.Yes
            Hide()
        End If
    End Sub

    Private Sub CBComWorkType_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CBComWorkType.KeyPress
        Static oldComboText As String = CBComWorkType.Text

        ' Every key except Enter is swallowed, so the work type can change only by picking a list
        ' item.
        If e.KeyChar <> ControlChars.Cr Then
            e.Handled = True
        End If
    End Sub

    Private Sub CBWorkType_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CBComWorkType.SelectedIndexChanged

        ' The four groups are stacked. Any other text leaves the last group in front.
        If CBComWorkType.Text = "Scan" Then
            GBScanParam.BringToFront()
        ElseIf CBComWorkType.Text = "Cut" Then
            GBCutParam.BringToFront()
        ElseIf CBComWorkType.Text = "Dot" Then
            GBDotParam.BringToFront()
        ElseIf CBComWorkType.Text = "Pen" Then
            GBPenParam.BringToFront()
        End If

    End Sub

    Private Sub CBEngType_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CBEngType.SelectedIndexChanged

    End Sub

    Private Sub ButtonMaterialUpdate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMaterialUpdate.Click

        ' Rebuild the Material Parameter Data based on the
        ' changes to the form components without saving

        BuildMaterialParameterText()
    End Sub

End Class

Imports System.Reflection

Public Class MaterialButtonsTest
    Inherits MainWindowTest

    Public Sub New()
        Open(Library("three.lib", "Three materials",
                     "[Acrylic]", "Note=Clear", "COM_Speed=20",
                     "[Wood]", "Note=Birch", "COM_Speed=300",
                     "[Glass]", "Note=Etch", "COM_Speed=50"))
    End Sub

    ''' <summary>
    ''' Set by Show from the dialog helper after each click, so it holds only the messages of the
    ''' latest Show; ANewOrEditedMaterialWithAnotherListedNameIsRefused reads it after each button.
    ''' </summary>
    Private messages As List(Of String)

    ''' <summary>Clicks a button; the material dialog records what it shows, then takes the change.</summary>
    Private Function Show(button As Button, change As Action(Of FormMaterial), ParamArray more() As Action(Of Form)) As String()
        ' Stays Nothing when no material dialog opens, which makes the callers' equality
        ' assertions fail instead of passing on stale values.
        Dim shown As String() = Nothing
        Dim answer = Material(Sub(f)
                                  ' Captured before change runs, so the values are what the dialog
                                  ' opened with rather than what the test typed into it.
                                  shown = {f.TextBoxMaterial.Text, f.TextBoxNotes.Text, f.TextBoxParameters.Text}
                                  change(f)
                              End Sub)
        ' The material answer comes first, followed by any extra answers in the order the test
        ' expects further dialogs to appear.
        Using answers As New Dialogs({answer}.Concat(more).ToArray())
            button.PerformClick()
            ' Copied inside the Using block, so the list is read before the dialog helper is
            ' disposed.
            messages = answers.Messages
        End Using
        Return shown
    End Function

    ''' <summary>
    ''' Setting the name and then pressing Save is enough to close the dialog with the new name when
    ''' that name is not already in the list.
    ''' </summary>
    Private Shared Function Rename(name As String) As Action(Of FormMaterial)
        Return Sub(f)
                   f.TextBoxMaterial.Text = name
                   f.ButtonMaterialSave.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub AddMaterialStartsFromTheFirstMaterialsParameters()
        Dim shown = Show(Main.ButtonAddMaterial, Rename("Cork"))
        ' Add seeds its parameters from the first material, Acrylic, giving "COM_Speed=20" plus a
        ' line break, while its name and notes are the fixed "NewMaterial" and "NewNotes" rather
        ' than "Clear".
        Assert.Equal({"NewMaterial", "NewNotes", "COM_Speed=20" & vbCrLf}, shown)
        Assert.Equal({"Acrylic", "Wood", "Glass", "Cork"}, Materials)
        Assert.Equal("NewNotes", Notes)
        Assert.Equal("COM_Speed=20" & vbCrLf, Parameters)
    End Sub

    <Fact>
    Public Sub AddMaterialToAnEmptyLibraryStartsFromNothing()
        ' New leaves an empty list with no first material to copy from, so the dialog opens with
        ' "Notes" and empty parameters.
        Main.NewToolStripMenuItem.PerformClick()
        Dim shown = Show(Main.ButtonAddMaterial, Rename("Cork"))
        Assert.Equal({"NewMaterial", "Notes", ""}, shown)
        Assert.Equal({"Cork"}, Materials)
        Assert.Equal("Notes", Notes)
    End Sub

    <Fact>
    Public Sub CopyMaterialStartsFromTheSelectedMaterial()
        ' Index 1 is Wood, so the copy shows Birch and COM_Speed=300, but its name still starts as
        ' "NewMaterial".
        Main.ListBoxMaterials.SelectedIndex = 1
        Dim shown = Show(Main.ButtonCopy, Rename("Oak"))
        Assert.Equal({"NewMaterial", "Birch" & vbCrLf, "COM_Speed=300" & vbCrLf}, shown)
        Assert.Equal({"Acrylic", "Wood", "Glass", "Oak"}, Materials)
        Assert.Equal("Birch" & vbCrLf, Notes)
    End Sub

    <Fact>
    Public Sub EditMaterialByButtonOrDoubleClickReplacesTheSelectedMaterial()
        Dim doubleClick = New Button()
        ' The list box's double click is raised by calling the protected
        ' Control.OnMouseDoubleClick through reflection with a two-click left-button event.
        ' Wrapping this in a throwaway Button's Click lets Show press it the same way as the real
        ' edit button.
        AddHandler doubleClick.Click, Sub() GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(Main.ListBoxMaterials, {New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0)})
        Dim edits = {Main.ButtonEditMaterial, doubleClick}
        Dim before = {({"Acrylic", "Clear" & vbCrLf, "COM_Speed=20" & vbCrLf}), ({"Wood", "Birch" & vbCrLf, "COM_Speed=300" & vbCrLf})}
        ' Pass 0 edits Acrylic with the Edit button, and pass 1 edits Wood with a double click.
        For index = 0 To 1
            Main.ListBoxMaterials.SelectedIndex = index
            Dim shown = Show(edits(index), Sub(f)
                                               f.TextBoxNotes.Text = "Edited"
                                               f.ButtonMaterialSave.PerformClick()
                                           End Sub)
            Assert.Equal(before(index), shown)
            Assert.Equal("Edited", Notes)
        Next
        ' Editing replaces each entry in place, so the count and order of the three names stay the
        ' same.
        Assert.Equal({"Acrylic", "Wood", "Glass"}, Materials)
    End Sub

    <Fact>
    Public Sub ANewOrEditedMaterialWithAnotherListedNameIsRefused()
        For Each button In {Main.ButtonAddMaterial, Main.ButtonEditMaterial}
            ' The answers are, in order: save the dialog under the taken name "Wood", dismiss the
            ' refusal message, and then cancel the material dialog the test expects to open again.
            Show(button, Rename("Wood"), Dialogs.MessageBox, Material(Sub(f) f.ButtonMaterialCancel.PerformClick()))
            Assert.Equal({"RDWorksLibraryMod: A material with the same name already exists.  Please rename the material."}, messages)
            Assert.Equal({"Acrylic", "Wood", "Glass"}, Materials)
        Next
    End Sub

    <Fact>
    Public Sub DeleteMaterialByButtonOrBackspaceKeepsTheLaterOnesOwnTexts()
        ' Deleting index 0 moves Wood up, and the notes then shown must be Wood's "Birch", not the
        ' removed Acrylic's "Clear".
        Main.ListBoxMaterials.SelectedIndex = 0
        Main.ButtonDelMaterial.PerformClick()
        Assert.Equal({"Wood", "Glass"}, Materials)
        Assert.Equal("Birch" & vbCrLf, Notes)
        ' The Backspace key press is raised through reflection on the protected OnKeyPress, with
        ' ChrW(Keys.Back) as the key character.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(Main.ListBoxMaterials, {New KeyPressEventArgs(ChrW(Keys.Back))})
        Assert.Equal({"Glass"}, Materials)
        Assert.Equal("Etch" & vbCrLf, Notes)
        Assert.Equal("COM_Speed=50" & vbCrLf, Parameters)
        ' Opening a.lib and then importing c.lib gives two entries named "Birch 3mm", with the
        ' imported one at index 2. Deleting index 2 must leave A's own notes on both remaining
        ' entries, as the following assertions check.
        Open(Library("a.lib", "Library A", "[Birch 3mm]", "Note=Birch from A", "[Acrylic Engrave]", "Note=Acrylic from A"))
        Click(Main.ImportToolStripMenuItem, Dialogs.Choose(Library("c.lib", "Library C", "[Birch 3mm]", "Note=Birch from C")))
        Main.ListBoxMaterials.SelectedIndex = 2
        Main.ButtonDelMaterial.PerformClick()
        Assert.Equal({"Birch 3mm", "Acrylic Engrave"}, Materials)
        Assert.Equal("Birch from A" & vbCrLf, Notes)
        Main.ListBoxMaterials.SelectedIndex = 1
        Assert.Equal("Acrylic from A" & vbCrLf, Notes)
    End Sub
End Class

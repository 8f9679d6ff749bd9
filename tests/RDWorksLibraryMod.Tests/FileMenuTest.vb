Imports System.IO

''' <summary>
''' Tests the main window's file menu items and its two about items. Each test builds a small
''' library file with Library, whose result is used as a file path. It opens, imports or saves
''' through the menu and then checks the description, material list, notes, parameters or the bytes
''' written. Dialogs answers the file dialog each click opens with Choose, and it records message
''' boxes that no answer covers.
''' </summary>
Public Class FileMenuTest
    Inherits MainWindowTest

    ''' <summary>
    ''' Library text puts the description lines first, then each material as a bracketed name
    ''' followed by its Note=, Notes= and parameter lines, with an empty line between materials.
    ''' </summary>
    Private Function Sample() As String
        Return Library("sample.lib", "Sample library", "Second line",
                       "[Acrylic 3mm]", "Note=Clear acrylic", "Notes=Cut slowly", "COM_Speed=20", "COM_WorkType=Cut",
                       "", "[Wood 5mm]", "Note=Birch", "COM_Speed=300")
    End Function

    <Fact>
    Public Sub OpenReadsDescriptionMaterialsNotesAndParameters()
        ' After opening, the last material read (Wood) shows its notes and parameters, each line
        ' ending in vbCrLf.
        Open(Sample())
        Assert.Equal("Sample library" & vbCrLf & "Second line" & vbCrLf, Main.TextBoxLibraryDescriptor.Text)
        Assert.Equal({"Acrylic 3mm", "Wood 5mm"}, Materials)
        Assert.Equal("Birch" & vbCrLf, Notes)
        Assert.Equal("COM_Speed=300" & vbCrLf, Parameters)
        Assert.Equal("RDWorks Material Library Modifier: sample.lib", Main.Text)
    End Sub

    <Fact>
    Public Sub SelectingAMaterialBringsItsNotesAndParametersToTheFront()
        Open(Sample())
        ' Selecting index 0 swaps in Acrylic's lines, and both its Note= and Notes= lines become
        ' note lines.
        Main.ListBoxMaterials.SelectedIndex = 0
        Assert.Equal("Clear acrylic" & vbCrLf & "Cut slowly" & vbCrLf, Notes)
        Assert.Equal("COM_Speed=20" & vbCrLf & "COM_WorkType=Cut" & vbCrLf, Parameters)
    End Sub

    ''' <summary>What Save and Save As write for the library of Simple(): each note line keeps its Note=.</summary>
    Private Const Written As String = "Simple library" & vbCrLf &
        "[Acrylic]" & vbCrLf & "Note=Clear" & vbCrLf & "Note=Cast" & vbCrLf & "COM_Speed=20" & vbCrLf & vbCrLf &
        "[Wood]" & vbCrLf & "Note=Birch" & vbCrLf & "COM_Speed=300" & vbCrLf & vbCrLf

    ''' <summary>
    ''' The Notes=Cast line here is written back as Note=Cast in Written, so a save does not keep
    ''' the key each line was read with.
    ''' </summary>
    Private Function Simple(Optional name As String = "simple.lib") As String
        Return Library(name, "Simple library", "[Acrylic]", "Note=Clear", "Notes=Cast", "COM_Speed=20", "[Wood]", "Note=Birch", "COM_Speed=300")
    End Function

    <Fact>
    Public Sub SaveWritesTheOpenedFile()
        Dim file = Simple()
        Open(file)
        ' The file is emptied first, so the check proves Save rewrote it rather than leaving the
        ' opened text.
        System.IO.File.WriteAllText(file, "")
        Main.SaveToolStripMenuItem.PerformClick()
        Assert.Equal(Written, System.IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub SaveWithNoFileOpenAsksForANameFirst()
        Dim file = Path.Combine(Folder, "new.lib")
        Main.TextBoxLibraryDescriptor.Text = "New library" & vbCrLf
        ' With no file open, Save opens a file dialog, and Choose answers it with the new path.
        Click(Main.SaveToolStripMenuItem, Dialogs.Choose(file))
        Assert.Equal("New library" & vbCrLf, System.IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheLibraryToTheChosenFile()
        Open(Simple())
        Dim file = Path.Combine(Folder, "copy.lib")
        Click(Main.SaveAsToolStripMenuItem, Dialogs.Choose(file))
        Assert.Equal(Written, System.IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub ImportAppendsTheOtherLibrarysMaterials()
        Open(Library("a.lib", "Library A", "[Acrylic]", "Note=Clear", "COM_Speed=20"))
        Click(Main.ImportToolStripMenuItem, Dialogs.Choose(Simple("b.lib")))
        ' Imported materials are appended after the open ones, and a repeated name such as Acrylic
        ' is kept as a second entry.
        Assert.Equal({"Acrylic", "Acrylic", "Wood"}, Materials)
        Main.ListBoxMaterials.SelectedIndex = 2
        Assert.Equal("Birch" & vbCrLf, Notes)
        Assert.Equal("COM_Speed=300" & vbCrLf, Parameters)
    End Sub

    <Fact>
    Public Sub ImportLeavesTheOpenedFileAsTheSaveTarget()
        Dim opened = Library("a.lib", "Library A", "[Glass]", "Note=Etch", "COM_Speed=50")
        Dim other = Simple("b.lib")
        Open(opened)
        Click(Main.ImportToolStripMenuItem, Dialogs.Choose(other))
        ' Save after an import writes to the opened a.lib. b.lib keeps its own content and gains
        ' no [Glass].
        Main.SaveToolStripMenuItem.PerformClick()
        Assert.Contains("[Wood]", System.IO.File.ReadAllText(opened))
        Assert.DoesNotContain("[Glass]", System.IO.File.ReadAllText(other))
    End Sub

    <Fact>
    Public Sub ImportPutsTheOtherLibrarysDescriptionInTheDescription()
        Open(Library("a.lib", "Library A", "[Glass]", "Note=Etch", "COM_Speed=50"))
        Click(Main.ImportToolStripMenuItem, Dialogs.Choose(Library("b.lib", "Library B", "By hand", "[Wood]", "COM_Speed=300")))
        ' The imported description lines are appended below the existing ones rather than
        ' replacing them.
        Assert.Equal("Library A" & vbCrLf & "Library B" & vbCrLf & "By hand" & vbCrLf, Main.TextBoxLibraryDescriptor.Text)
        Main.ListBoxMaterials.SelectedIndex = 0
        Assert.Equal("COM_Speed=50" & vbCrLf, Parameters)
    End Sub

    <Fact>
    Public Sub OpenReplacesThePreviousDescription()
        Open(Library("a.lib", "Library A", "[Glass]", "COM_Speed=50"))
        Open(Library("b.lib", "Library B", "[Wood]", "COM_Speed=300"))
        Assert.Equal("Library B" & vbCrLf, Main.TextBoxLibraryDescriptor.Text)
    End Sub

    <Fact>
    Public Sub NewLibraryAndCloseEmptyTheLibrary()
        ' Both items get the same checks, each after a fresh open of the same library.
        For Each item In {Main.NewToolStripMenuItem, Main.CloseToolStripMenuItem}
            Open(Simple())
            item.PerformClick()
            Assert.Empty(Materials)
            Assert.Equal("", Main.TextBoxLibraryDescriptor.Text)
            Assert.Equal("", Notes)
            Assert.Equal("", Parameters)
            Assert.False(Main.SaveToolStripMenuItem.Enabled)
            Assert.False(Main.CloseToolStripMenuItem.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub AboutItemsShowTheirMessages()
        ' No answers are given, so every message box is recorded and closed with its first button,
        ' in the order the boxes open.
        Using answers As New Dialogs()
            Main.AboutRDWorksMLMToolStripMenuItem.PerformClick()
            Main.UsingRDWorksMLMToolStripMenuItem.PerformClick()
            Assert.Equal(2, answers.Messages.Count)
            Assert.Contains("Beta Version: 0.1.1.16", answers.Messages(0))
            Assert.Contains("import other libraries into your main library", answers.Messages(1))
        End Using
    End Sub
End Class

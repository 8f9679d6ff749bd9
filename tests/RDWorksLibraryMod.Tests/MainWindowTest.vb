Imports System.IO
Imports RDWorksLibraryMod.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from a fresh, shown main window, the My.Forms default instance that the
''' material dialog also reaches, and a folder of its own for library files.
''' </summary>
Public MustInherit Class MainWindowTest
    Implements IDisposable

    Protected ReadOnly Main As RDWorksLibraryModMainForm
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        MyProject.Forms.RDWorksLibraryModMainForm = Nothing
        MyProject.Forms.FormMaterial = Nothing
        Main = MyProject.Forms.RDWorksLibraryModMainForm
        Main.Show()
    End Sub

    ''' <summary>Writes a library file into the test's folder and returns its path.</summary>
    Protected Function Library(name As String, ParamArray lines() As String) As String
        Dim file = Path.Combine(Folder, name)
        System.IO.File.WriteAllText(file, String.Join(vbCrLf, lines) & vbCrLf)
        Return file
    End Function

    Protected Sub Click(item As ToolStripItem, ParamArray answers() As Action(Of Form))
        Using New Dialogs(answers)
            item.PerformClick()
        End Using
    End Sub

    Protected Sub Open(file As String)
        Click(Main.OpenToolStripMenuItem, Dialogs.Choose(file))
    End Sub

    ''' <summary>An answer for the material dialog.</summary>
    Protected Shared Function Material(answer As Action(Of FormMaterial)) As Action(Of Form)
        Return Sub(f) answer(DirectCast(f, FormMaterial))
    End Function

    ''' <summary>The text box in front at the notes or the parameters place, as a user sees it.</summary>
    Protected ReadOnly Property Notes As String
        Get
            Return Main.Controls.OfType(Of TextBox)().First(Function(t) t.Left = 282).Text
        End Get
    End Property

    Protected ReadOnly Property Parameters As String
        Get
            Return Main.Controls.OfType(Of TextBox)().First(Function(t) t.Left = 514).Text
        End Get
    End Property

    Protected ReadOnly Property Materials As String()
        Get
            Return Main.ListBoxMaterials.Items.Cast(Of String)().ToArray()
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
        MyProject.Forms.FormMaterial = Nothing
        MyProject.Forms.RDWorksLibraryModMainForm = Nothing
        Directory.Delete(Folder, True)
    End Sub
End Class

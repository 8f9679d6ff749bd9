''' <summary>
''' Tests the material dialog's translation between parameter text and its controls. Edit opens a
''' one-material library holding "[M]", notes "n" and the given parameter lines, then presses Edit,
''' and the test acts on the dialog inside its answer. Rebuilt empties the parameter text before
''' pressing Update, so the lines it returns come only from the controls. The tests check that the
''' parameters survive a round trip for each work type, that bad lines produce messages, that other
''' spellings are normalised, and that Cancel leaves the main window's texts unchanged.
''' </summary>
Public Class MaterialDialogTest
    Inherits MainWindowTest

    ''' <summary>
    ''' These lines are shared by every work type in the round-trip theory, which compares the
    ''' rebuilt lines in order, so their order here matters.
    ''' </summary>
    Private Shared ReadOnly Common As String() = {
        "COM_Type=Bmp", "COM_Output=No", "COM_Speed=150", "COM_SpeedDefault=Yes",
        "COM_Pmin1=10", "COM_Pmax1=11", "COM_Pmin2=20", "COM_Pmax2=21", "COM_Pmin3=30", "COM_Pmax3=31",
        "COM_Pmin4=40", "COM_Pmax4=41", "COM_Pmin5=50", "COM_Pmax5=51", "COM_Pmin6=60", "COM_Pmax6=61",
        "COM_PowerDefault=No", "COM_Blow=No", "COM_EnLaser1=Yes", "COM_EnLaser2=No", "COM_EnLaser3=Yes",
        "COM_EnLaser4=No", "COM_EnLaser5=Yes", "COM_EnLaser6=No", "COM_EnZ=Yes", "COM_EnZDown=No",
        "COM_ZDownPos=1.5", "COM_EnZUp=Yes", "COM_ZUpPos=2.5", "COM_ZSpeed=5", "COM_DotInterval=0.1"}

    Public Shared ReadOnly Property WorkTypes As TheoryData(Of String())
        Get
            ' Dot and Pen carry only their work-type line, so their round trips expect no Cut_ or
            ' Eng_ lines back.
            Return New TheoryData(Of String()) From {
                {New String() {"COM_WorkType=Cut", "Cut_Close=0.2", "Cut_OnDelay=3", "Cut_OffDelay=4", "Cut_EnSew=Yes",
                               "Cut_SewDir=0", "Cut_SewWidth=0.3", "Cut_ThroughMode=1", "Cut_ThroughPower=11",
                               "Cut_ThroughPower2=12", "Cut_ThroughPower3=13", "Cut_ThroughPower4=14",
                               "Cut_ThroughPower5=15", "Cut_ThroughPower6=16"}},
                {New String() {"COM_WorkType=Scan", "Eng_EnSlope=Yes", "Eng_OptMode=No", "Eng_SlopeLen=0.4",
                               "Eng_OptDirect=Yes", "Eng_Invert=No", "Eng_EnOptim=Yes", "Eng_ThickFont=2", "Eng_Type=3",
                               "Eng_Space=0.05", "Eng_EnCut=Yes", "EngCut_Speed=40", "EngCut_DefaultSpeed=Yes",
                               "EngCut_Pmin1=1", "EngCut_Pmax1=2", "EngCut_Pmin2=3", "EngCut_Pmax2=4", "EngCut_Pmin3=5",
                               "EngCut_Pmax3=6", "EngCut_Pmin4=7", "EngCut_Pmax4=8", "EngCut_Pmin5=9", "EngCut_Pmax5=10",
                               "EngCut_Pmin6=11", "EngCut_Pmax6=12", "EngCut_DefaultPower=No", "EngCut_Blow=Yes",
                               "EngCut_Close=0.6", "EngCut_OnDelay=7", "EngCut_OffDelay=8"}},
                {New String() {"COM_WorkType=Dot"}},
                {New String() {"COM_WorkType=Pen"}}}
        End Get
    End Property

    ''' <summary>Opens a library whose one material has these parameter lines, and edits it.</summary>
    Private Function Edit(parameters As String(), answer As Action(Of FormMaterial), ParamArray first() As Action(Of Form)) As List(Of String)
        ' Each call opens a fresh library in the main window and replaces whatever was open
        ' before.
        Open(Library("m.lib", {"[M]", "Note=n"}.Concat(parameters).ToArray()))
        ' The answers in first come ahead of the material answer, so message boxes the test
        ' expects before the dialog appears are answered first.
        Using answers As New Dialogs(first.Concat({Material(answer)}).ToArray())
            Main.ButtonEditMaterial.PerformClick()
            Return answers.Messages
        End Using
    End Function

    ''' <summary>Empties the dialog's parameter text, presses Update and returns the rebuilt lines.</summary>
    Private Shared Function Rebuilt(f As FormMaterial) As String()
        ' With the text emptied first, anything Update writes can only have come from the
        ' controls.
        f.TextBoxParameters.Text = ""
        f.ButtonMaterialUpdate.PerformClick()
        ' The rebuilt text ends with a line break, so the split yields a final empty element,
        ' which is why the theory appends "" to its expected lines.
        Return f.TextBoxParameters.Text.Split({vbCrLf}, StringSplitOptions.None)
    End Function

    Private Shared Function InFront(f As FormMaterial) As GroupBox
        ' The four group boxes share one place on the form, and the one with the lowest child
        ' index in the form's Controls is the one drawn in front.
        Return {f.GBScanParam, f.GBCutParam, f.GBDotParam, f.GBPenParam}.OrderBy(Function(g) f.Controls.GetChildIndex(g)).First()
    End Function

    <Fact>
    Public Sub TheDialogShowsParametersAsControlsAndUpdateRebuildsThemWhileCancelKeepsTheMaterial()
        Dim speed As String = Nothing, through As Boolean, cutInFront As Boolean, scanInFront As Boolean
        Dim lines As String() = Nothing
        Edit({"COM_Speed=20", "COM_WorkType=Cut", "Cut_ThroughMode=1"},
             Sub(f)
                 speed = f.TextBoxComSpeed.Text
                 through = f.CBCutThroughMode.Checked
                 cutInFront = InFront(f) Is f.GBCutParam
                 ' Index 0 selects the Scan work type, as the later assertion for
                 ' "COM_WorkType=Scan" shows.
                 f.CBComWorkType.SelectedIndex = 0
                 scanInFront = InFront(f) Is f.GBScanParam
                 f.TextBoxComSpeed.Text = "25"
                 lines = Rebuilt(f)
                 f.ButtonMaterialCancel.PerformClick()
             End Sub)
        Assert.Equal("20", speed)
        Assert.True(through)
        Assert.True(cutInFront)
        Assert.True(scanInFront)
        Assert.Contains("COM_Speed=25", lines)
        Assert.Contains("COM_WorkType=Scan", lines)
        ' After the switch to Scan, the Cut_ lines are no longer written out.
        Assert.DoesNotContain("Cut_ThroughMode=1", lines)
        ' Cancel leaves the main window showing the original three lines, each ending in a line
        ' break, even though Update changed the dialog.
        Assert.Equal("COM_Speed=20" & vbCrLf & "COM_WorkType=Cut" & vbCrLf & "Cut_ThroughMode=1" & vbCrLf, Parameters)
        Assert.Equal("n" & vbCrLf, Notes)
    End Sub

    <Fact>
    Public Sub UnknownLinesAndUnusableValuesGiveTheirMessages()
        ' One MessageBox answer is given for each expected message, in the order their lines
        ' appear: the unknown key first, then the unusable COM_Type value.
        Dim messages = Edit({"Bogus=1", "COM_Type=Raster"}, Sub(f) f.ButtonMaterialCancel.PerformClick(),
                            Dialogs.MessageBox, Dialogs.MessageBox)
        Assert.Equal({"RDWorksLibraryMod: Parameters being parsed. This line had unrecognized data in it. " & vbCrLf & "Bogus=1",
                      "RDWorksLibraryMod: Error while parsing the Parameters.  The item COM_Type was found, but did not have a viable property." & vbCrLf & "COM_Type=Raster"},
                     messages)
    End Sub

    <Theory>
    <MemberData(NameOf(WorkTypes))>
    Public Sub EachWorkTypeGoesFromTextToControlsAndBackUnchanged(workType As String())
        Dim text = Common.Concat(workType).ToArray()
        Dim lines As String() = Nothing
        Edit(text, Sub(f)
                       lines = Rebuilt(f)
                       f.ButtonMaterialCancel.PerformClick()
                   End Sub)
        ' The rebuilt lines must equal the input exactly, in the same order, apart from the
        ' trailing empty element.
        Assert.Equal(text.Concat({""}), lines)
    End Sub

    <Fact>
    Public Sub OtherSpellingsAreReadAndWrittenTheUsualWay()
        Dim lines As String() = Nothing
        ' On rebuild these spellings come back normalised: "Engrave" as Scan, 1 as Yes, 2 as No,
        ' lower-case words capitalised, and Eng_ThickFont=12 as 1.
        Edit({"COM_Type=BMP", "COM_Output=no", "COM_SpeedDefault=yes", "COM_WorkType=Engrave", "Eng_EnSlope=1",
              "Eng_Invert=2", "Eng_ThickFont=12", "EngCut_DefaultPower=1"},
             Sub(f)
                 lines = Rebuilt(f)
                 f.ButtonMaterialCancel.PerformClick()
             End Sub)
        For Each line In {"COM_Type=Bmp", "COM_Output=No", "COM_SpeedDefault=Yes", "COM_WorkType=Scan", "Eng_EnSlope=Yes",
                          "Eng_Invert=No", "Eng_ThickFont=1", "EngCut_DefaultPower=Yes"}
            Assert.Contains(line, lines)
        Next
    End Sub

    <Fact>
    Public Sub EngCutDefaultSpeedIsReadAsItsCheckBox()
        Dim checked As Boolean, caption As String = Nothing
        Dim lines As String() = Nothing
        Edit({"COM_WorkType=Scan", "EngCut_DefaultSpeed=Yes"},
             Sub(f)
                 ' Both the check state and the caption are read, which shows the line drives the
                 ' check box labelled "Default".
                 checked = f.CBEngCutDefaultSpeed.Checked
                 caption = f.CBEngCutDefaultSpeed.Text
                 lines = Rebuilt(f)
                 f.ButtonMaterialCancel.PerformClick()
             End Sub)
        Assert.True(checked)
        Assert.Equal("Default", caption)
        Assert.Contains("EngCut_DefaultSpeed=Yes", lines)
    End Sub
End Class

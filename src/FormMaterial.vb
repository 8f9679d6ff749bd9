' Builds a laser material profile as CRLF-separated "key=value" text from the form's controls and
' sets up the parameter panels when the form loads. On load, four parameter group boxes are shown
' and stacked in one rectangle, the parameter text box is made read-only, the auto-sync checkbox
' is disabled, and ParseParameters runs last. BuildMaterialParameterText resets both fields,
' appends a common block of "COM_" keys, then adds a block for the chosen work type. It finishes
' by copying the text into the read-only text box.
Option Explicit On

Partial Public Class FormMaterial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to the literal string "nothing" each time the parameter text is rebuilt. This is a
    ''' string value, not the VB Nothing reference.
    ''' </summary>
    Private MAT_MaterialName As String
    ''' <summary>
    ''' Holds the parameter text while BuildMaterialParameterText builds it. Each line ends with
    ''' vbCrLf, so the last line also ends with a line break. The text is later shown in
    ''' TextBoxParameters.
    ''' </summary>
    Private MAT_MaterialParameters As String

    ''' <summary>
    ''' Runs once when the form loads. It sets visibility, position and size for the parameter group
    ''' boxes, locks the parameter text box, and then calls ParseParameters as its final step.
    ''' </summary>
    Private Sub FormMaterial_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' make all groupboxes visible
        GBCutParam.Visible = True
        GBScanParam.Visible = True
        GBDotParam.Visible = True
        GBPenParam.Visible = True

        ' locate all groupboxes equally
        GBCutParam.Top = 308
        ' All four group boxes get the same top-left corner (544, 308) and, below, the same 560 x
        ' 326 size. Because all of them are made visible, they overlap exactly, and the box drawn
        ' on top is decided by the form's control order.
        GBCutParam.Left = 544
        GBScanParam.Top = 308
        GBScanParam.Left = 544
        GBDotParam.Top = 308
        GBDotParam.Left = 544
        GBPenParam.Top = 308
        GBPenParam.Left = 544

        ' set size of groupboxes
        GBCutParam.Width = 560
        GBCutParam.Height = 326
        GBScanParam.Width = 560
        GBScanParam.Height = 326
        GBDotParam.Width = 560
        GBDotParam.Height = 326
        GBPenParam.Width = 560
        GBPenParam.Height = 326

        ' disable parameters textbox
        TextBoxParameters.ReadOnly = True

        ' disable syncronistation by default
        CBAutoSyncronize.Enabled = False

        ' Called only after the layout and read-only settings above, so it runs with the group
        ' boxes already placed and the text box already locked.
        ParseParameters()

    End Sub

    ''' <summary>
    ''' Rebuilds the parameter text from scratch from the current control values. It does not read
    ''' any earlier text. Checkboxes become Yes/No (or 1/0). Combo boxes map a fixed set of indexes
    ''' to values. Text boxes are copied unchanged. The work-type combo decides which extra block is
    ''' appended.
    ''' </summary>
    Private Sub BuildMaterialParameterText()

        ' Both fields are reset first, so calling the method again replaces the earlier result
        ' instead of appending to it.
        MAT_MaterialName = "nothing"
        MAT_MaterialParameters = ""
        ' Index 1 writes "Bmp" and index 0 writes "Vector". Any other index, including -1 when
        ' nothing is selected, writes no COM_Type line at all. The other combo-based keys below
        ' behave the same way.
        If ComboBoxComType.SelectedIndex = 1 Then
            MAT_MaterialParameters += "COM_Type=Bmp" & vbCrLf
        ElseIf ComboBoxComType.SelectedIndex = 0 Then
            MAT_MaterialParameters += "COM_Type=Vector" & vbCrLf
        End If
        If CBComOutput.SelectedIndex = 0 Then
            MAT_MaterialParameters += "COM_Output=Yes" & vbCrLf
        ElseIf CBComOutput.SelectedIndex = 1 Then
            MAT_MaterialParameters += "COM_Output=No" & vbCrLf
        End If
        ' Text box contents are inserted without checking or trimming. For example, if
        ' TextBoxComSpeed holds "150", the line is "COM_Speed=150"; if it is empty, the line is
        ' just "COM_Speed=".
        MAT_MaterialParameters += "COM_Speed=" & TextBoxComSpeed.Text & vbCrLf
        ' A checkbox is either checked or not, so each checkbox key always produces exactly one
        ' line, either Yes or No.
        If CBComSpeedDefault.Checked = True Then
            MAT_MaterialParameters += "COM_SpeedDefault=Yes" & vbCrLf
        ElseIf CBComSpeedDefault.Checked = False Then
            MAT_MaterialParameters += "COM_SpeedDefault=No" & vbCrLf
        End If
        ' Writes six min/max power pairs, numbered 1 to 6, always in the order Pmin then Pmax.
        MAT_MaterialParameters += "COM_Pmin1=" & TextBoxComPMin1.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmax1=" & TextBoxComPMax1.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmin2=" & TextBoxComPMin2.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmax2=" & TextBoxComPMax2.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmin3=" & TextBoxComPMin3.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmax3=" & TextBoxComPMax3.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmin4=" & TextBoxComPMin4.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmax4=" & TextBoxComPMax4.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmin5=" & TextBoxComPMin5.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmax5=" & TextBoxComPMax5.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmin6=" & TextBoxComPMin6.Text & vbCrLf
        MAT_MaterialParameters += "COM_Pmax6=" & TextBoxComPMax6.Text & vbCrLf

        If CBComPowerDefault.Checked = True Then
            MAT_MaterialParameters += "COM_PowerDefault=Yes" & vbCrLf
        ElseIf CBComPowerDefault.Checked = False Then
            MAT_MaterialParameters += "COM_PowerDefault=No" & vbCrLf
        End If
        ' Here index 0 means Yes and index 1 means No. This order differs from ComboBoxComType,
        ' where index 1 is the first value listed.
        If CBComBlow.SelectedIndex = 0 Then
            MAT_MaterialParameters += "COM_Blow=Yes" & vbCrLf
        ElseIf CBComBlow.SelectedIndex = 1 Then
            MAT_MaterialParameters += "COM_Blow=No" & vbCrLf
        End If
        If CBComEnLaser1.Checked = True Then
            MAT_MaterialParameters += "COM_EnLaser1=Yes" & vbCrLf
        ElseIf CBComEnLaser1.Checked = False Then
            MAT_MaterialParameters += "COM_EnLaser1=No" & vbCrLf
        End If
        If CBComEnLaser2.Checked = True Then
            MAT_MaterialParameters += "COM_EnLaser2=Yes" & vbCrLf
        ElseIf CBComEnLaser2.Checked = False Then
            MAT_MaterialParameters += "COM_EnLaser2=No" & vbCrLf
        End If
        If CBComEnLaser3.Checked = True Then
            MAT_MaterialParameters += "COM_EnLaser3=Yes" & vbCrLf
        ElseIf CBComEnLaser3.Checked = False Then
            MAT_MaterialParameters += "COM_EnLaser3=No" & vbCrLf
        End If
        If CBComEnLaser4.Checked = True Then
            MAT_MaterialParameters += "COM_EnLaser4=Yes" & vbCrLf
        ElseIf CBComEnLaser4.Checked = False Then
            MAT_MaterialParameters += "COM_EnLaser4=No" & vbCrLf
        End If
        If CBComEnLaser5.Checked = True Then
            MAT_MaterialParameters += "COM_EnLaser5=Yes" & vbCrLf
        ElseIf CBComEnLaser5.Checked = False Then
            MAT_MaterialParameters += "COM_EnLaser5=No" & vbCrLf
        End If
        If CBComEnLaser6.Checked = True Then
            MAT_MaterialParameters += "COM_EnLaser6=Yes" & vbCrLf
        ElseIf CBComEnLaser6.Checked = False Then
            MAT_MaterialParameters += "COM_EnLaser6=No" & vbCrLf
        End If
        If CBComEnZ.Checked = True Then
            MAT_MaterialParameters += "COM_EnZ=Yes" & vbCrLf
        ElseIf CBComEnZ.Checked = False Then
            MAT_MaterialParameters += "COM_EnZ=No" & vbCrLf
        End If
        If CBComEnZDown.Checked = True Then
            MAT_MaterialParameters += "COM_EnZDown=Yes" & vbCrLf
        ElseIf CBComEnZDown.Checked = False Then
            MAT_MaterialParameters += "COM_EnZDown=No" & vbCrLf
        End If
        ' The Z down position is written whether or not CBComEnZDown is checked. COM_ZUpPos below
        ' works the same way with CBComEnZUp.
        MAT_MaterialParameters += "COM_ZDownPos=" & TextBoxComZDownPos.Text & vbCrLf
        If CBComEnZUp.Checked = True Then
            MAT_MaterialParameters += "COM_EnZUp=Yes" & vbCrLf
        ElseIf CBComEnZUp.Checked = False Then
            MAT_MaterialParameters += "COM_EnZUp=No" & vbCrLf
        End If
        MAT_MaterialParameters += "COM_ZUpPos=" & TextBoxComZUpPos.Text & vbCrLf
        MAT_MaterialParameters += "COM_ZSpeed=" & TextBoxComZSpeed.Text & vbCrLf
        MAT_MaterialParameters += "COM_DotInterval=" & TextBoxComDotInterval.Text & vbCrLf
        ' The work type selects the extra block: index 1 is Cut and adds the Cut_ keys, index 0 is
        ' Scan and adds the Eng_ and EngCut_ keys. Indexes 2 (Dot) and 3 (Pen) add only their
        ' COM_WorkType line. Any other index adds no work-type line.
        If CBComWorkType.SelectedIndex = 1 Then
            MAT_MaterialParameters += "COM_WorkType=Cut" & vbCrLf
            MAT_MaterialParameters += "Cut_Close=" & TextBoxCutClose.Text & vbCrLf
            MAT_MaterialParameters += "Cut_OnDelay=" & TextBoxCutOnDelay.Text & vbCrLf
            MAT_MaterialParameters += "Cut_OffDelay=" & TextBoxCutOffDelay.Text & vbCrLf
            If CBCutEnSew.Checked = True Then
                MAT_MaterialParameters += "Cut_EnSew=Yes" & vbCrLf
            ElseIf CBCutEnSew.Checked = False Then
                MAT_MaterialParameters += "Cut_EnSew=No" & vbCrLf
            End If
            ' Cut_SewDir is always written as 0, whatever the controls hold.
            MAT_MaterialParameters += "Cut_SewDir=0" & vbCrLf
            MAT_MaterialParameters += "Cut_SewWidth=" & TextBoxCutSewWidth.Text & vbCrLf
            ' Unlike most checkbox keys, this one is written as 1/0 instead of Yes/No.
            If CBCutThroughMode.Checked = True Then
                MAT_MaterialParameters += "Cut_ThroughMode=1" & vbCrLf
            ElseIf CBCutThroughMode.Checked = False Then
                MAT_MaterialParameters += "Cut_ThroughMode=0" & vbCrLf
            End If
            ' Six through-power values follow. The first key has no number suffix, and the rest
            ' run from 2 to 6.
            MAT_MaterialParameters += "Cut_ThroughPower=" & TextBoxCutThroughPower.Text & vbCrLf
            MAT_MaterialParameters += "Cut_ThroughPower2=" & TextBoxCutThroughPower2.Text & vbCrLf
            MAT_MaterialParameters += "Cut_ThroughPower3=" & TextBoxCutThroughPower3.Text & vbCrLf
            MAT_MaterialParameters += "Cut_ThroughPower4=" & TextBoxCutThroughPower4.Text & vbCrLf
            MAT_MaterialParameters += "Cut_ThroughPower5=" & TextBoxCutThroughPower5.Text & vbCrLf
            MAT_MaterialParameters += "Cut_ThroughPower6=" & TextBoxCutThroughPower6.Text & vbCrLf
        ElseIf CBComWorkType.SelectedIndex = 0 Then
            MAT_MaterialParameters += "COM_WorkType=Scan" & vbCrLf
            If CBEngSlope.Checked = True Then
                MAT_MaterialParameters += "Eng_EnSlope=Yes" & vbCrLf
            ElseIf CBEngSlope.Checked = False Then
                MAT_MaterialParameters += "Eng_EnSlope=No" & vbCrLf
            End If
            If CBEngOptMode.Checked = True Then
                MAT_MaterialParameters += "Eng_OptMode=Yes" & vbCrLf
            ElseIf CBEngOptMode.Checked = False Then
                MAT_MaterialParameters += "Eng_OptMode=No" & vbCrLf
            End If
            MAT_MaterialParameters += "Eng_SlopeLen=" & TextBoxEngSlopeLen.Text & vbCrLf
            If CBEngOptDirect.Checked = True Then
                MAT_MaterialParameters += "Eng_OptDirect=Yes" & vbCrLf
            ElseIf CBEngOptDirect.Checked = False Then
                MAT_MaterialParameters += "Eng_OptDirect=No" & vbCrLf
            End If
            If CBEngInvert.Checked = True Then
                MAT_MaterialParameters += "Eng_Invert=Yes" & vbCrLf
            ElseIf CBEngInvert.Checked = False Then
                MAT_MaterialParameters += "Eng_Invert=No" & vbCrLf
            End If
            If CBEngEnOptim.Checked = True Then
                MAT_MaterialParameters += "Eng_EnOptim=Yes" & vbCrLf
            ElseIf CBEngEnOptim.Checked = False Then
                MAT_MaterialParameters += "Eng_EnOptim=No" & vbCrLf
            End If
            ' The selected index is written as the value itself. For example, index 2 gives
            ' "Eng_ThickFont=2". Only indexes 0 to 2 are written here, and 0 to 3 for Eng_Type
            ' below.
            If CBEngThickFont.SelectedIndex = 1 Then
                MAT_MaterialParameters += "Eng_ThickFont=1" & vbCrLf
            ElseIf CBEngThickFont.SelectedIndex = 0 Then
                MAT_MaterialParameters += "Eng_ThickFont=0" & vbCrLf
            ElseIf CBEngThickFont.SelectedIndex = 2 Then
                MAT_MaterialParameters += "Eng_ThickFont=2" & vbCrLf
            End If
            If CBEngType.SelectedIndex = 1 Then
                MAT_MaterialParameters += "Eng_Type=1" & vbCrLf
            ElseIf CBEngType.SelectedIndex = 0 Then
                MAT_MaterialParameters += "Eng_Type=0" & vbCrLf
            ElseIf CBEngType.SelectedIndex = 2 Then
                MAT_MaterialParameters += "Eng_Type=2" & vbCrLf
            ElseIf CBEngType.SelectedIndex = 3 Then
                MAT_MaterialParameters += "Eng_Type=3" & vbCrLf
            End If
            MAT_MaterialParameters += "Eng_Space=" & TextBoxEngSpace.Text & vbCrLf
            If CBEngEnCut.Checked = True Then
                MAT_MaterialParameters += "Eng_EnCut=Yes" & vbCrLf
            ElseIf CBEngEnCut.Checked = False Then
                MAT_MaterialParameters += "Eng_EnCut=No" & vbCrLf
            End If
            ' The EngCut_ keys repeat the speed, power-pair, blow and delay layout of the common
            ' COM_ and Cut_ keys under a separate prefix, and they are written only for Scan.
            MAT_MaterialParameters += "EngCut_Speed=" & TextBoxEngCutSpeed.Text & vbCrLf
            If CBEngCutDefaultSpeed.Checked = True Then
                MAT_MaterialParameters += "EngCut_DefaultSpeed=Yes" & vbCrLf
            ElseIf CBEngCutDefaultSpeed.Checked = False Then
                MAT_MaterialParameters += "EngCut_DefaultSpeed=No" & vbCrLf
            End If
            ' Writes the same six numbered min/max pairs as the COM_ block, taken from a separate
            ' set of text boxes.
            MAT_MaterialParameters += "EngCut_Pmin1=" & TextBoxEngCutPmin1.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmax1=" & TextBoxEngCutPmax1.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmin2=" & TextBoxEngCutPmin2.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmax2=" & TextBoxEngCutPmax2.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmin3=" & TextBoxEngCutPmin3.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmax3=" & TextBoxEngCutPmax3.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmin4=" & TextBoxEngCutPmin4.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmax4=" & TextBoxEngCutPmax4.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmin5=" & TextBoxEngCutPmin5.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmax5=" & TextBoxEngCutPmax5.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmin6=" & TextBoxEngCutPmin6.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_Pmax6=" & TextBoxEngCutPmax6.Text & vbCrLf
            If CBEngCutDefaultPower.Checked = True Then
                MAT_MaterialParameters += "EngCut_DefaultPower=Yes" & vbCrLf
            ElseIf CBEngCutDefaultPower.Checked = False Then
                MAT_MaterialParameters += "EngCut_DefaultPower=No" & vbCrLf
            End If
            ' Uses the same index order as CBComBlow: 0 is Yes and 1 is No.
            If CBEngCutBlow.SelectedIndex = 0 Then
                MAT_MaterialParameters += "EngCut_Blow=Yes" & vbCrLf
            ElseIf CBEngCutBlow.SelectedIndex = 1 Then
                MAT_MaterialParameters += "EngCut_Blow=No" & vbCrLf
            End If
            MAT_MaterialParameters += "EngCut_Close=" & TextBoxEngCutClose.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_OnDelay=" & TextBoxEngCutOnDelay.Text & vbCrLf
            MAT_MaterialParameters += "EngCut_OffDelay=" & TextBoxEngCutOffDelay.Text & vbCrLf
        ElseIf CBComWorkType.SelectedIndex = 2 Then
            ' The Dot and Pen work types add no keys beyond their COM_WorkType line.
            MAT_MaterialParameters += "COM_WorkType=Dot" & vbCrLf
        ElseIf CBComWorkType.SelectedIndex = 3 Then
            MAT_MaterialParameters += "COM_WorkType=Pen" & vbCrLf
        End If

        ' The finished text is only displayed here. The text box is read-only from load onward, so
        ' the user cannot edit it directly.
        TextBoxParameters.Text = MAT_MaterialParameters

    End Sub

End Class

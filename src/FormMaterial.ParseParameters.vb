' Loads the material settings form from key=value text: ParseParameters reads every line of
' TextBoxParameters and copies each recognized value into one of the form's text boxes, check
' boxes or combo boxes. Each line goes through a single If/ElseIf chain of StartsWith tests on its
' key prefix, grouped as COM, Cut and Eng/EngCut settings, and only the first matching branch
' acts. The form's controls are the only state it writes, so whatever reads these controls sees
' the parsed values once the sub returns. A bad value or an unknown key produces a message box for
' that line, and parsing then goes on with the next line.
Partial Public Class FormMaterial
    Inherits Form

    ''' <summary>
    ''' Goes once over all lines in order. Controls whose keys are absent keep what they already
    ''' held, and a key given twice ends with the value from its later line because each match
    ''' simply overwrites the control. StartsWith and Contains are both case-sensitive here, so a
    ''' line such as "com_type=Vector" falls through to the unrecognized-line message.
    ''' </summary>
    Private Sub ParseParameters()
        ' The For statement below sets i back to 0 on every call, so the value Static keeps
        ' between calls is never read.
        Static i As Integer = 0
        ' Because it is Static, s still holds the last line read after the sub returns.
        Static s As String

        For i = 0 To TextBoxParameters.Lines.Count - 1
            ' Lines gives the text box content already split at line breaks, so s is one line
            ' without its line break.
            s = TextBoxParameters.Lines.ElementAt(i)

            '=========================================== BEGIN COM Settings
            If s.StartsWith("COM_Type=") Then
                ' Contains looks at the whole line, not only the part after '=', so "COM_Type=BMP"
                ' and "COM_Type=MyBmp" both select index 1; the combo box must hold at least two
                ' items or setting SelectedIndex throws.
                If s.Contains("Bmp") Or s.Contains("BMP") Then
                    ComboBoxComType.SelectedIndex = 1
                ElseIf s.Contains("Vector") Then
                    ' Only this exact casing of "Vector" is accepted for index 0.
                    ComboBoxComType.SelectedIndex = 0
                Else
                    ' The combo box keeps its previous selection; the message shows the offending
                    ' line and the loop carries on.
                    MsgBox("Error while parsing the Parameters.  The item COM_Type was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_Output=") Then
                ' "Yes" is tested before "No", so a line that contains both words picks index 0,
                ' the Yes entry; index 1 is the No entry.
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComOutput.SelectedIndex = 0
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComOutput.SelectedIndex = 1
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_Output was found, but did not have a viable property." & vbCrLf & s)
                End If
            ElseIf s.StartsWith("COM_Speed=") Then
                ' The value is copied as typed, with no trimming or number check, so "COM_Speed=
                ' 250" leaves a leading space in the box.
                TextBoxComSpeed.Text = s.Remove(0, 10) ' removes the "COM_Speed=" prefix and puts the rest of the line into the text box.
            ElseIf s.StartsWith("COM_SpeedDefault=") Then


                ' Check box keys follow one pattern: "Yes"/"yes" checks the box, "No"/"no" clears
                ' it, and any other value leaves it as it was and shows the message.
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComSpeedDefault.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComSpeedDefault.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_SpeedDefault was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_Pmin1=") Then
                ' Each COM_ power key, such as "COM_Pmin1=", is 10 characters including '=', so
                ' Remove(0, 10) keeps only the value; "COM_Pmax3=80" puts "80" in the third
                ' maximum box. The digit in the key picks one of six min/max pairs.
                TextBoxComPMin1.Text = s.Remove(0, 10)
            ElseIf s.StartsWith("COM_Pmax1=") Then
                TextBoxComPMax1.Text = s.Remove(0, 10)

            ElseIf s.StartsWith("COM_Pmin2=") Then
                TextBoxComPMin2.Text = s.Remove(0, 10)
            ElseIf s.StartsWith("COM_Pmax2=") Then
                TextBoxComPMax2.Text = s.Remove(0, 10)

            ElseIf s.StartsWith("COM_Pmin3=") Then
                TextBoxComPMin3.Text = s.Remove(0, 10)
            ElseIf s.StartsWith("COM_Pmax3=") Then
                TextBoxComPMax3.Text = s.Remove(0, 10)

            ElseIf s.StartsWith("COM_Pmin4=") Then
                TextBoxComPMin4.Text = s.Remove(0, 10)
            ElseIf s.StartsWith("COM_Pmax4=") Then
                TextBoxComPMax4.Text = s.Remove(0, 10)

            ElseIf s.StartsWith("COM_Pmin5=") Then
                TextBoxComPMin5.Text = s.Remove(0, 10)
            ElseIf s.StartsWith("COM_Pmax5=") Then
                TextBoxComPMax5.Text = s.Remove(0, 10)

            ElseIf s.StartsWith("COM_Pmin6=") Then
                TextBoxComPMin6.Text = s.Remove(0, 10)
            ElseIf s.StartsWith("COM_Pmax6=") Then
                TextBoxComPMax6.Text = s.Remove(0, 10)

            ElseIf s.StartsWith("COM_PowerDefault=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComPowerDefault.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComPowerDefault.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_PowerDefault was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_Blow=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComBlow.SelectedIndex = 0
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComBlow.SelectedIndex = 1
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_Blow was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_EnLaser1=") Then
                ' The same Yes/No pattern repeats for each of the six numbered COM_EnLaser keys,
                ' each tied to its own check box.
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComEnLaser1.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComEnLaser1.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_EnLaser1 was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_EnLaser2=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComEnLaser2.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComEnLaser2.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_EnLaser2 was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_EnLaser3=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComEnLaser3.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComEnLaser3.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_EnLaser3 was found, but did not have a viable property." & vbCrLf & s)
                End If


            ElseIf s.StartsWith("COM_EnLaser4=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComEnLaser4.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComEnLaser4.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_EnLaser4 was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_EnLaser5=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComEnLaser5.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComEnLaser5.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_EnLaser5 was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_EnLaser6=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComEnLaser6.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComEnLaser6.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_EnLaser6 was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_EnZ=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComEnZ.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComEnZ.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_EnZ was found, but did not have a viable property." & vbCrLf & s)
                End If


            ElseIf s.StartsWith("COM_EnZDown=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComEnZDown.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComEnZDown.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_EnZDown was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_ZDownPos=") Then
                ' "COM_ZDownPos=" is 13 characters, so "COM_ZDownPos=5.5" leaves "5.5". Every
                ' Remove count in this sub equals the length of its prefix, so respelling a key
                ' means changing its count as well.
                TextBoxComZDownPos.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("COM_EnZUp=") Then
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBComEnZUp.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBComEnZUp.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_EnZUp was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("COM_ZUpPos=") Then
                ' "COM_ZUpPos=" and "COM_ZSpeed=" are both 11 characters long.
                TextBoxComZUpPos.Text = s.Remove(0, 11)

            ElseIf s.StartsWith("COM_ZSpeed=") Then
                TextBoxComZSpeed.Text = s.Remove(0, 11)

            ElseIf s.StartsWith("COM_DotInterval=") Then
                ' 16 is the length of "COM_DotInterval=".
                TextBoxComDotInterval.Text = s.Remove(0, 16)

            ElseIf s.StartsWith("COM_WorkType=") Then
                ' The first word found wins: "Cut" gives index 1, "Engrave" or "Scan" index 0,
                ' "Dot" index 2 and "Pen" index 3. The combo box needs at least four items for the
                ' Pen case.
                If s.Contains("Cut") Or s.Contains("cut") Then
                    CBComWorkType.SelectedIndex = 1
                ElseIf s.Contains("Engrave") Or s.Contains("engrave") Or s.Contains("Scan") Then
                    CBComWorkType.SelectedIndex = 0
                ElseIf s.Contains("Dot") Or s.Contains("dot") Then
                    CBComWorkType.SelectedIndex = 2
                ElseIf s.Contains("Pen") Or s.Contains("pen") Then
                    CBComWorkType.SelectedIndex = 3
                Else
                    MsgBox("Error while parsing the Parameters.  The item COM_WorkType was found, but did not have a viable property." & vbCrLf & s)
                End If

                '=========================================== END COM Settings


                '=========================================== BEGIN Cut Settings
            ElseIf s.StartsWith("Cut_Close=") Then
                ' Cut prefixes have their own lengths: "Cut_Close=" 10, "Cut_OnDelay=" 12,
                ' "Cut_OffDelay=" 13.
                TextBoxCutClose.Text = s.Remove(0, 10)

            ElseIf s.StartsWith("Cut_OnDelay=") Then
                TextBoxCutOnDelay.Text = s.Remove(0, 12)

            ElseIf s.StartsWith("Cut_OffDelay=") Then
                TextBoxCutOffDelay.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("Cut_EnSew=") Then
                ' Same Yes/No check box pattern as the COM_ flags.
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBCutEnSew.Checked = True
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBCutEnSew.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item Cut_EnSew was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("Cut_SewDir=") Then

            ElseIf s.StartsWith("Cut_SewWidth=") Then
                ' "Cut_SewWidth=" is 13 characters.
                TextBoxCutSewWidth.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("Cut_ThroughMode=") Then
                ' This key takes a digit or a word: "1" or "Yes" checks the box, "No", "2" or "0"
                ' clears it. Because "1" is tested first, a value such as "10" checks it.
                If s.Contains("1") Or s.Contains("Yes") Then
                    CBCutThroughMode.Checked = True
                ElseIf s.Contains("No") Or s.Contains("2") Or s.Contains("0") Then
                    CBCutThroughMode.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item Cut_ThroughMode was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("Cut_ThroughPower=") Then
                ' "Cut_ThroughPower=" does not catch the numbered keys, since in
                ' "Cut_ThroughPower2=" the character after "Power" is '2', not '='; those lines
                ' reach the branches below, which strip 18 characters.
                TextBoxCutThroughPower.Text = s.Remove(0, 17)

            ElseIf s.StartsWith("Cut_ThroughPower2=") Then
                TextBoxCutThroughPower2.Text = s.Remove(0, 18)
            ElseIf s.StartsWith("Cut_ThroughPower3=") Then
                TextBoxCutThroughPower3.Text = s.Remove(0, 18)
            ElseIf s.StartsWith("Cut_ThroughPower4=") Then
                TextBoxCutThroughPower4.Text = s.Remove(0, 18)
            ElseIf s.StartsWith("Cut_ThroughPower5=") Then
                TextBoxCutThroughPower5.Text = s.Remove(0, 18)
            ElseIf s.StartsWith("Cut_ThroughPower6=") Then
                TextBoxCutThroughPower6.Text = s.Remove(0, 18)
                '=========================================== END Cut Settings

                '=========================================== BEGIN Eng Settings

            ElseIf s.StartsWith("Eng_EnSlope=") Then
                ' Eng_ flags accept "1" or "Yes" for on and "No" or "2" for off. Unlike
                ' Cut_ThroughMode, "0" matches neither test, so "Eng_EnSlope=0" shows the message
                ' and leaves the box unchanged.
                If s.Contains("1") Or s.Contains("Yes") Then
                    CBEngSlope.Checked = True
                ElseIf s.Contains("No") Or s.Contains("2") Then
                    CBEngSlope.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item Eng_Slope was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("Eng_SlopeLen=") Then
                ' "Eng_SlopeLen=" is 13 characters.
                TextBoxEngSlopeLen.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("Eng_OptDirect=") Then
                If s.Contains("1") Or s.Contains("Yes") Then
                    CBEngOptDirect.Checked = True
                ElseIf s.Contains("No") Or s.Contains("2") Then
                    CBEngOptDirect.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item Eng_OptDirect was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("Eng_Invert=") Then
                If s.Contains("1") Or s.Contains("Yes") Then
                    CBEngInvert.Checked = True
                ElseIf s.Contains("No") Or s.Contains("2") Then
                    CBEngInvert.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item Eng_Invert was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("Eng_EnOptim=") Then
                ' Same digit-or-word flag pattern as Eng_EnSlope.
                If s.Contains("1") Or s.Contains("Yes") Then
                    CBEngEnOptim.Checked = True
                ElseIf s.Contains("No") Or s.Contains("2") Then
                    CBEngEnOptim.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item Eng_EnOptim was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("Eng_OptMode=") Then
                If s.Contains("1") Or s.Contains("Yes") Then
                    CBEngOptMode.Checked = True
                ElseIf s.Contains("No") Or s.Contains("2") Then
                    CBEngOptMode.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item Eng_OptMode was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("Eng_ThickFont=") Then
                ' Testing for "=" plus the digit keeps the key's own text from matching;
                ' "Eng_ThickFont=2" selects index 2, so the digit is the combo box index.
                If s.Contains("=1") Then
                    CBEngThickFont.SelectedIndex = 1
                ElseIf s.Contains("=0") Then
                    CBEngThickFont.SelectedIndex = 0
                ElseIf s.Contains("=2") Then
                    CBEngThickFont.SelectedIndex = 2
                ElseIf s.Contains("=3") Then

                Else
                    MsgBox("Error while parsing the Parameters.  The item Eng_ThickFont was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("Eng_Type=") Then
                ' Same digit-to-index scheme with four values, so the combo box needs at least
                ' four items. "=1" is checked first, so "Eng_Type=12" selects index 1.
                If s.Contains("=1") Then
                    CBEngType.SelectedIndex = 1
                ElseIf s.Contains("=0") Then
                    CBEngType.SelectedIndex = 0
                ElseIf s.Contains("=2") Then
                    CBEngType.SelectedIndex = 2
                ElseIf s.Contains("=3") Then
                    CBEngType.SelectedIndex = 3
                Else
                    MsgBox("Error while parsing the Parameters.  The item Eng_Type was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("Eng_Space=") Then
                ' "Eng_Space=" is 10 characters.
                TextBoxEngSpace.Text = s.Remove(0, 10)

            ElseIf s.StartsWith("Eng_EnCut=") Then
                If s.Contains("1") Or s.Contains("Yes") Then
                    CBEngEnCut.Checked = True
                ElseIf s.Contains("No") Or s.Contains("2") Then
                    CBEngEnCut.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item Eng_EnCut was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("EngCut_Speed=") Then
                ' "EngCut_Speed=" is 13 characters. "EngCut_DefaultSpeed=" does not start with it,
                ' so the order of these two branches does not matter.
                TextBoxEngCutSpeed.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("EngCut_DefaultSpeed=") Then
                ' Same "1"/"Yes" and "No"/"2" flag pattern as the Eng_ keys.
                If s.Contains("1") Or s.Contains("Yes") Then
                    CBEngCutDefaultSpeed.Checked = True
                ElseIf s.Contains("No") Or s.Contains("2") Then
                    CBEngCutDefaultSpeed.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item EngCut_DefaultSpeed was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("EngCut_Pmin1=") Then
                ' EngCut_ power prefixes are 13 characters, three more than the COM_ ones;
                ' "EngCut_Pmin1=20" leaves "20".
                TextBoxEngCutPmin1.Text = s.Remove(0, 13)
            ElseIf s.StartsWith("EngCut_Pmax1=") Then
                TextBoxEngCutPmax1.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("EngCut_Pmin2=") Then
                TextBoxEngCutPmin2.Text = s.Remove(0, 13)
            ElseIf s.StartsWith("EngCut_Pmax2=") Then
                TextBoxEngCutPmax2.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("EngCut_Pmin3=") Then
                TextBoxEngCutPmin3.Text = s.Remove(0, 13)
            ElseIf s.StartsWith("EngCut_Pmax3=") Then
                TextBoxEngCutPmax3.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("EngCut_Pmin4=") Then
                TextBoxEngCutPmin4.Text = s.Remove(0, 13)
            ElseIf s.StartsWith("EngCut_Pmax4=") Then
                TextBoxEngCutPmax4.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("EngCut_Pmin5=") Then
                TextBoxEngCutPmin5.Text = s.Remove(0, 13)
            ElseIf s.StartsWith("EngCut_Pmax5=") Then
                TextBoxEngCutPmax5.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("EngCut_Pmin6=") Then
                TextBoxEngCutPmin6.Text = s.Remove(0, 13)
            ElseIf s.StartsWith("EngCut_Pmax6=") Then
                TextBoxEngCutPmax6.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("EngCut_DefaultPower=") Then
                If s.Contains("1") Or s.Contains("Yes") Then
                    CBEngCutDefaultPower.Checked = True
                ElseIf s.Contains("No") Or s.Contains("2") Then
                    CBEngCutDefaultPower.Checked = False
                Else
                    MsgBox("Error while parsing the Parameters.  The item EngCut_DefaultPower was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("EngCut_Blow=") Then
                ' Same mapping as COM_Blow: Yes is index 0, No is index 1.
                If s.Contains("Yes") Or s.Contains("yes") Then
                    CBEngCutBlow.SelectedIndex = 0
                ElseIf s.Contains("No") Or s.Contains("no") Then
                    CBEngCutBlow.SelectedIndex = 1
                Else
                    MsgBox("Error while parsing the Parameters.  The item EngCut_Blow was found, but did not have a viable property." & vbCrLf & s)
                End If

            ElseIf s.StartsWith("EngCut_Close=") Then
                ' "EngCut_Close=" is 13 characters.
                TextBoxEngCutClose.Text = s.Remove(0, 13)

            ElseIf s.StartsWith("EngCut_OnDelay=") Then
                ' "EngCut_OnDelay=" is 15 characters and "EngCut_OffDelay=" is 16.
                TextBoxEngCutOnDelay.Text = s.Remove(0, 15)
            ElseIf s.StartsWith("EngCut_OffDelay=") Then
                TextBoxEngCutOffDelay.Text = s.Remove(0, 16)

            ElseIf s = "" Then

            Else
                ' Empty lines are skipped silently by the branch above. Any other line that
                ' matched no key, including one with a space before a known key, shows this
                ' message, and the loop moves on to the next line.
                MsgBox("Parameters being parsed. This line had unrecognized data in it. " & vbCrLf & s)

            End If
        Next i

    End Sub

End Class

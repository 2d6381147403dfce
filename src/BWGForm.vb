''' <summary>
''' Maps a gauge number to a tube wall thickness and shows it in ThicknessLabel, with unitlbl set to
''' "in" or "mm" by the USUnits and SIUnits flags. When the combo selection changes, the handler
''' first checks that a unit system is set and then calls BWG_Thickness. That method compares the
''' combo text with each listed gauge in turn and writes the matching value to the label.
''' BWG_Thickness_2 holds the same table but reads a TextBox and hands the value back as a Double.
''' Button1 hides the form and shows a notice.
''' </summary>
Public Class BWGForm
    Private Sub BWGComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BWGComboBox.SelectedIndexChanged
        ' With Resume Next, a runtime error here or inside BWG_Thickness is not shown to the user.
        ' Execution continues at the statement after the one that failed, so a failed lookup can
        ' leave the label partly updated.
        On Error Resume Next

        ' The thickness table is split by unit system, so a lookup with neither flag set would
        ' change nothing on screen. This branch warns the user instead of failing silently.
        If SIUnits = False And USUnits = False Then

            MsgBox("Please Set the Units of Measurement", MsgBoxStyle.Critical)

        Else

            ' The Double returned by this call is discarded, because the method writes its result
            ' straight into ThicknessLabel and unitlbl.
            BWG_Thickness(BWGComboBox, ThicknessLabel)

        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' The form is hidden before the message box opens, so the notice appears without the form
        ' behind it and the form stays hidden after it is closed.
        Visible = False
        MsgBox("This Feature is disabled in demo version", MsgBoxStyle.Information, "Demo Limitations")

    End Sub
    ''' <summary>
    ''' The gauge is matched by comparing the combo's Text with numeric literals, which makes VB
    ''' convert the text to a number for each test. The label receives the matched value as text,
    ''' formatted under the current culture, for example 0.18 becomes "0.18".
    ''' </summary>
    Private Function BWG_Thickness(ByVal BWG As ComboBox, ByVal TubeThicknesslbl As Label) As Double


        ' It is used when we need to show

        Dim Thickness As Double = 0
        ' The US and SI blocks are separate If statements rather than an ElseIf. If both flags are
        ' true, both blocks run and the SI values and "mm" overwrite the inch values.
        If USUnits = True Then
            ' Each gauge is tested by its own If, so every comparison runs even after a match.
            ' Gauges without a branch, such as 9, 19, 21, 23 and 25, leave the label text as it
            ' was, while unitlbl is still updated below.
            If BWG.Text = 7 Then
                TubeThicknesslbl.Text = 0.18
            End If
            If BWG.Text = 8 Then
                TubeThicknesslbl.Text = 0.165
            End If
            If BWG.Text = 10 Then
                TubeThicknesslbl.Text = 0.134
            End If
            If BWG.Text = 11 Then
                TubeThicknesslbl.Text = 0.12
            End If
            If BWG.Text = 12 Then
                TubeThicknesslbl.Text = 0.109
            End If
            If BWG.Text = 13 Then
                TubeThicknesslbl.Text = 0.095
            End If
            If BWG.Text = 14 Then
                TubeThicknesslbl.Text = 0.083
            End If
            If BWG.Text = 15 Then
                TubeThicknesslbl.Text = 0.072
            End If
            If BWG.Text = 16 Then
                TubeThicknesslbl.Text = 0.065
            End If
            If BWG.Text = 17 Then
                TubeThicknesslbl.Text = 0.058
            End If
            If BWG.Text = 18 Then
                TubeThicknesslbl.Text = 0.049
            End If
            If BWG.Text = 20 Then
                TubeThicknesslbl.Text = 0.035
            End If
            ' Gauges 22 through 36 show the word "Demo" instead of a number in both unit systems.
            If BWG.Text = 22 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 24 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 26 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 27 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 28 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 29 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 30 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 31 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 32 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 33 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 34 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 35 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 36 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            ' The unit label is set whenever this block runs, whether or not a gauge matched, so
            ' it always reflects the active flag.
            unitlbl.Text = "in"
        End If
        If SIUnits = True Then
            ' The SI values are the inch values times 25.4. For example, gauge 7 is 0.18 in × 25.4
            ' = 4.572 mm, and gauge 10 is 0.134 × 25.4 = 3.4036 mm.
            If BWG.Text = 7 Then
                TubeThicknesslbl.Text = 4.572
            End If
            If BWG.Text = 8 Then
                TubeThicknesslbl.Text = 4.191
            End If
            If BWG.Text = 10 Then
                TubeThicknesslbl.Text = 3.4036
            End If
            If BWG.Text = 11 Then
                TubeThicknesslbl.Text = 3.048
            End If
            If BWG.Text = 12 Then
                TubeThicknesslbl.Text = 2.7686
            End If
            If BWG.Text = 13 Then
                TubeThicknesslbl.Text = 2.413
            End If
            If BWG.Text = 14 Then
                TubeThicknesslbl.Text = 2.1082
            End If
            If BWG.Text = 15 Then
                TubeThicknesslbl.Text = 1.8288
            End If
            If BWG.Text = 16 Then
                TubeThicknesslbl.Text = 1.651
            End If
            If BWG.Text = 17 Then
                TubeThicknesslbl.Text = 1.4732
            End If
            If BWG.Text = 18 Then
                TubeThicknesslbl.Text = 1.2446
            End If
            If BWG.Text = 20 Then
                TubeThicknesslbl.Text = 0.889
            End If
            If BWG.Text = 22 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 24 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 26 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 27 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 28 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 29 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 30 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 31 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 32 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 33 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 34 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 35 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            If BWG.Text = 36 Then
                TubeThicknesslbl.Text = "Demo"
            End If
            ' Because this block runs after the US block, "mm" is the final unit whenever SIUnits
            ' is true.
            unitlbl.Text = "mm"
        End If

        Return Thickness

    End Function
    ''' <summary>
    ''' Uses the same gauge table as BWG_Thickness but reads the gauge from a TextBox and puts the
    ''' value in Thickness instead of a label. It still writes unitlbl, so calling it changes the
    ''' form's unit display.
    ''' </summary>
    Private Function BWG_Thickness_2(ByVal BWG As TextBox) As Double

        ' Thickness starts at 0 and keeps that value when no gauge branch matches or neither unit
        ' flag is set.
        Dim Thickness As Double = 0

        ' As in BWG_Thickness, setting both flags runs both blocks, so the millimetre value
        ' assigned later replaces the inch value.
        If USUnits = True Then
            ' Gauge 7 gives 0.18 here when USUnits is set and 4.572 in the SI block. The two
            ' tables must be kept in step, with each SI entry equal to the inch entry times 25.4.
            If BWG.Text = 7 Then
                Thickness = 0.18
            End If
            If BWG.Text = 8 Then
                Thickness = 0.165
            End If
            If BWG.Text = 10 Then
                Thickness = 0.134
            End If
            If BWG.Text = 11 Then
                Thickness = 0.12
            End If
            If BWG.Text = 12 Then
                Thickness = 0.109
            End If
            If BWG.Text = 13 Then
                Thickness = 0.095
            End If
            If BWG.Text = 14 Then
                Thickness = 0.083
            End If
            If BWG.Text = 15 Then
                Thickness = 0.072
            End If
            If BWG.Text = 16 Then
                Thickness = 0.065
            End If
            If BWG.Text = 17 Then
                Thickness = 0.058
            End If
            If BWG.Text = 18 Then
                Thickness = 0.049
            End If
            If BWG.Text = 20 Then
                Thickness = 0.035
            End If
            If BWG.Text = 22 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 24 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 26 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 27 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 28 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 29 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 30 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 31 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 32 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 33 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 34 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 35 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 36 Then
                Thickness = "Demo"
            End If
            unitlbl.Text = "in"
        End If
        ' The gauges listed in this block are the same as in the US block, so adding or removing a
        ' gauge means editing both blocks in this method and both in BWG_Thickness.
        If SIUnits = True Then
            If BWG.Text = 7 Then
                Thickness = 4.572
            End If
            If BWG.Text = 8 Then
                Thickness = 4.191
            End If
            If BWG.Text = 10 Then
                Thickness = 3.4036
            End If
            If BWG.Text = 11 Then
                Thickness = 3.048
            End If
            If BWG.Text = 12 Then
                Thickness = 2.7686
            End If
            If BWG.Text = 13 Then
                Thickness = 2.413
            End If
            If BWG.Text = 14 Then
                Thickness = 2.1082
            End If
            If BWG.Text = 15 Then
                Thickness = 1.8288
            End If
            If BWG.Text = 16 Then
                Thickness = 1.651
            End If
            If BWG.Text = 17 Then
                Thickness = 1.4732
            End If
            If BWG.Text = 18 Then
                Thickness = 1.2446
            End If
            If BWG.Text = 20 Then
                Thickness = 0.889
            End If
            If BWG.Text = 22 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 24 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 26 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 27 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 28 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 29 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 30 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 31 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 32 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 33 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 34 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 35 Then
                Thickness = "Demo"
            End If
            If BWG.Text = 36 Then
                Thickness = "Demo"
            End If
            ' unitlbl is set even though this method reports its value only through its return, so
            ' the caller's display of units changes as a side effect.
            unitlbl.Text = "mm"
        End If


        ' The return value carries no unit. Callers must read USUnits or SIUnits to tell whether
        ' it is in inches or millimetres, and for gauge 16 it is 0.065 or 1.651.
        Return Thickness

    End Function
End Class

' Syncs the form's check boxes with the comma-delimited number list in PowerS. For each number
' from 1 to 301, it checks whether the number is in the list, then checks or unchecks every box
' named "XQ" plus that number among the direct children of GroupBox1 through GroupBox49. PowerS is
' only read here, so it must hold the wanted list before ShowPower is called, and earlier ticks
' for numbers in range are overwritten. The check box name is the only link between a number and
' its box, so renaming a box or moving it out of these group boxes detaches it from the list.
Partial Class frmPower
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the 301 numbers takes exactly one of the two branches below, and each branch scans
    ''' all 49 group boxes. One call therefore makes 301 × 49 = 14,749 passes over Controls
    ''' collections, however many numbers PowerS lists. Boxes whose numbers fall outside 1–301, such
    ''' as XQ0 or XQ302, are never touched.
    ''' </summary>
    Private Sub ShowPower() '显示已选功能
        ' i is the number being tested. j first holds the search token with its surrounding commas
        ' and later only the bare digits. k is the control name built from j, and m is reused as
        ' the loop variable for every group box.
        Dim i As Integer
        Dim j As String
        Dim k As String
        Dim m As CheckBox

        For i = 1 To 301
            ' Wrapping the number in commas makes the search match whole entries only. With PowerS
            ' ",3,12,", the token ",1," is not found even though "1" occurs inside "12", while
            ' ",12," is found. PowerS therefore needs a comma before its first entry and after its
            ' last; a list written as "3,12" matches neither number.
            j = "," & i & ","
            ' InStr returns the 1-based position of the token, or 0 when it is absent. With an
            ' empty or Nothing PowerS it returns 0 for every number, which sends every number to
            ' the unchecking branch. vbTextCompare has no effect on tokens made only of digits and
            ' commas.
            If InStr(1, PowerS, j, vbTextCompare) > 0 Then
                ' The two Remove calls drop the leading and trailing comma, so ",12," becomes "12"
                ' and k becomes "XQ12". j keeps this trimmed value after the If ends, which the
                ' second test below depends on.
                j = j.Remove(0, 1)
                j = j.Remove(j.Length - 1)
                k = "XQ" & j
                ' Each element of Controls is assigned to the CheckBox variable m, so every direct
                ' child of each group box must be a CheckBox; any other control type here fails
                ' the conversion at run time. Controls inside nested containers are not direct
                ' children and are never reached.
                For Each m In Me.GroupBox1.Controls
                    ' The loop does not stop at the first match, so if several boxes in any of the
                    ' 49 groups share the name, every one of them is set.
                    If m.Name = k Then
                        ' Setting Checked to a value different from the current one raises the
                        ' box's CheckedChanged event. Any handler wired to that event runs while
                        ' this sync is still in progress.
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox2.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox3.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox4.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox5.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox6.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox7.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox8.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                ' The same name search repeats for each group box in turn. A number's box may sit
                ' in any group, and groups that hold no matching name are scanned without effect.
                For Each m In Me.GroupBox9.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox10.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox11.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox12.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox13.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox14.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox15.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox16.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox17.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox18.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox19.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox20.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox21.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox22.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox23.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox24.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox25.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox26.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox27.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox28.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox29.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox30.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox31.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox32.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox33.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox34.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox35.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox36.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox37.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox38.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox39.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox40.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox41.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox42.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox43.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox44.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox45.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox46.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox47.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                For Each m In Me.GroupBox48.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
                ' GroupBox49 is the last container searched, so a box placed directly on the form
                ' or in any other container is never checked by this method.
                For Each m In Me.GroupBox49.Controls
                    If m.Name = k Then
                        m.Checked = True
                    End If
                Next
            End If
            ' This test reads j again, and the branch above may already have trimmed it. When the
            ' number was found, the bare digits are a substring of the matched ",n," token, so
            ' InStr still finds them and this branch is skipped. When the number was not found, j
            ' still has its commas and this test repeats the first one. The two Ifs therefore
            ' behave as If/Else. For example, with PowerS ",12," and i = 12, the first branch runs
            ' and j becomes "12". InStr then finds "12", so this branch does not run.
            If InStr(1, PowerS, j, vbTextCompare) <= 0 Then
                ' This is the same trimming as in the checking branch: ",7," becomes "7" and k
                ' becomes "XQ7". A box is cleared under exactly the name it would be checked
                ' under.
                j = j.Remove(0, 1)
                j = j.Remove(j.Length - 1)
                k = "XQ" & j
                ' Clearing runs for every number absent from PowerS, so a box ticked earlier, by
                ' the user or by a previous call, is unchecked here. The method resets the boxes
                ' to match PowerS rather than only adding ticks.
                For Each m In Me.GroupBox1.Controls
                    If m.Name = k Then
                        ' Assigning False to a box that is already unchecked changes nothing and
                        ' raises no CheckedChanged event; only boxes that actually flip run their
                        ' handlers.
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox2.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox3.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox4.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox5.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox6.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox7.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox8.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox9.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox10.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox11.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox12.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox13.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox14.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox15.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox16.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox17.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox18.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox19.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox20.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox21.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox22.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox23.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox24.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox25.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox26.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox27.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox28.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox29.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox30.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox31.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox32.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox33.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox34.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox35.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox36.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox37.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox38.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox39.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox40.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox41.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox42.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox43.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox44.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox45.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox46.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox47.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                For Each m In Me.GroupBox48.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
                ' As in the checking branch, the search ends at GroupBox49, so clearing covers
                ' exactly the same set of boxes that checking does.
                For Each m In Me.GroupBox49.Controls
                    If m.Name = k Then
                        m.Checked = False
                    End If
                Next
            End If
        Next
    End Sub

End Class

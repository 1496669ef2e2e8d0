' Drives an employee permissions form. EmShow lists every employee name returned by
' eCommDBCall.ShowEmployee in ComboBox1. EmShowByNM loads the matching employee's user name and
' password into TextBox1 and TextBox2 and copies that employee's powers string into the PowerS
' member. SetPower rebuilds PowerS from the check boxes spread across GroupBox1 through
' GroupBox49. PowerS is the state these methods share, so whichever of EmShowByNM or SetPower ran
' last decides its value. Each checked box contributes its name minus the first two characters,
' wrapped in commas.
Imports drabeDex.pnsool

Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the name list from scratch. Clearing Items first keeps repeated calls from stacking
    ''' duplicate entries. Names are added in the order the returned Collection yields them, so two
    ''' employees with the same name show up twice.
    ''' </summary>
    Public Sub EmShow()
        ComboBox1.Items.Clear()
        Dim sdbs As New eCommDBCall()
        Dim sEL As Collection
        Dim sE As Employee
        ' The For Each casts each item of the returned Collection to Employee, so an item of any
        ' other type would raise InvalidCastException.
        sEL = sdbs.ShowEmployee()
        For Each sE In sEL
            ' Only EmployeeName is kept, so the list holds no link back to the Employee object;
            ' any lookup from a selected entry has to go by the name string, as EmShowByNM does.
            ComboBox1.Items.Add(sE.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Looks up employees by the given name and copies the result into the form. The fields are
    ''' blanked first so that an empty result leaves them empty rather than still showing the
    ''' previous employee; Label4 is cleared but nothing here sets it again.
    ''' </summary>
    Public Sub EmShowByNM(ByVal sNM As String)
        TextBox1.Text = ""
        TextBox2.Text = ""
        Label4.Text = ""
        Dim sdbs As New eCommDBCall()
        Dim sEL As Collection
        Dim sE As Employee
        ' The returned Collection may hold zero, one or several Employee items, and the loop below
        ' runs once per item.
        sEL = sdbs.ShowEmployeeByNM(sNM)
        ' With several matches each pass overwrites the fields, so the last Employee in the
        ' Collection wins. PowerS is not reset beforehand, so when nothing matches it keeps
        ' whatever value it held before the call.
        For Each sE In sEL
            TextBox1.Text = sE.UserN
            TextBox2.Text = sE.Password
            Me.PowerS = sE.Powers
            ' Debug.Print writes to the debug listeners only in builds with DEBUG defined; release
            ' builds drop the call entirely.
            Debug.Print(PowerS)
        Next
    End Sub

    ''' <summary>
    ''' Encodes the checked state of every CheckBox in GroupBox1 through GroupBox49 as one string in
    ''' PowerS. Groups are scanned in numeric order and, within a group, in the order of its
    ''' Controls collection, which fixes the token order in the result. Only direct children of each
    ''' group box are visited, and every child must be a CheckBox, since the For Each cast raises
    ''' InvalidCastException on any other control. Only Checked is tested, so a disabled or hidden
    ''' box still counts.
    ''' </summary>
    Private Sub SetPower()
        ' Starting from empty discards any value EmShowByNM loaded, and leaves PowerS empty if no
        ' box is checked anywhere.
        PowerS = ""
        For Each x As CheckBox In GroupBox1.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                ' Drops the first two characters of the control name, so a box named chAB yields
                ' the token AB. A name shorter than two characters raises
                ' ArgumentOutOfRangeException.
                sTmp = sTmp.Remove(0, 2)
                ' Each token gets its own leading and trailing comma, so neighbours end up
                ' separated by a doubled comma. Checking chAB and then chCD yields ,AB,,CD, rather
                ' than ,AB,CD,.
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        ' The same test repeats for each remaining group. A box added to an existing group is
        ' picked up with no code change, but a new group box is only read once a loop like this
        ' one is written for it.
        For Each x As CheckBox In GroupBox2.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox3.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox4.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox5.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox6.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox7.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox8.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox9.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox10.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox11.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox12.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox13.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox14.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox15.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox16.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox17.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox18.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox19.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox20.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        ' Tokens are not de-duplicated. Two boxes in different groups whose names match after the
        ' first two characters both append the same token.
        For Each x As CheckBox In GroupBox21.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox22.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox23.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox24.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox25.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox26.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox27.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox28.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox29.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox30.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        ' sTmp is declared inside the If, so each checked box gets a fresh local and nothing
        ' carries over between iterations or groups.
        For Each x As CheckBox In GroupBox31.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox32.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox33.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox34.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox35.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox36.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox37.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox38.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox39.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox40.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox41.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox42.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox43.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox44.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox45.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox46.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox47.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        For Each x As CheckBox In GroupBox48.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
        ' After this final group PowerS holds the complete string. The method only assigns the
        ' field and returns nothing, so a caller has to read PowerS once it returns.
        For Each x As CheckBox In GroupBox49.Controls
            If x.Checked Then
                Dim sTmp As String = x.Name
                sTmp = sTmp.Remove(0, 2)
                PowerS = PowerS & "," & sTmp & ","
            End If
        Next
    End Sub

End Class

''' <summary>
''' Maintains employee records through eCommDBCall: a ListView lists them, selecting one fills the
''' edit fields, and toolbar buttons add, edit, delete and search. A selection runs from the item
''' key through fromKey to EmployeeShowByID, which leaves the record's ID in EmployeeIDTextBox.
''' Editing, cancelling an edit and deleting all read that text box, so it holds the current
''' employee for the form. After an add, edit or delete the whole list is reloaded with
''' EmployeeShow. The search builds a SQL string that is handed to ShowEmployeeByWN, and the
''' department combo is refilled from ShowBM on load and for each new record.
''' </summary>
Public Class frmEmployee

    ''' <summary>
    ''' Shows the staff in data in lstEmployee. The key of each item is its ID with a leading "e"
    ''' (toKey), which fromKey turns back into the ID.
    ''' </summary>
    Private Sub EmployeeList(ByVal data As Collection)
        ' Row counter for the alternating colours; it follows list order, so the first item is
        ' AntiqueWhite.
        Dim i As Integer = 0
        lstEmployee.Items.Clear()
        Dim m As Employee
        For Each m In data
            ' The name becomes the item text, which is column 0. The item is then found again by
            ' its key so the other columns can be added.
            lstEmployee.Items.Add(toKey(m.ID), m.EmployeeName, "")
            With lstEmployee.Items.Item(toKey(m.ID))
                ' Sub-item indices 1 to 8 must follow the ListView's column order: Sex, EType,
                ' Posi, Phone, Degreen, PyTime, Status, Address.
                .SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, m.Sex))
                .SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, m.EType))
                .SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, m.Posi))
                .SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, m.Phone))
                .SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, m.Degreen))
                .SubItems.Insert(6, New ListViewItem.ListViewSubItem(Nothing, m.PyTime))
                .SubItems.Insert(7, New ListViewItem.ListViewSubItem(Nothing, m.Status))
                .SubItems.Insert(8, New ListViewItem.ListViewSubItem(Nothing, m.Address))
                If i Mod 2 = 0 Then
                    .BackColor = Color.AntiqueWhite
                Else
                    .BackColor = Color.PowderBlue
                End If
            End With
            i = i + 1
        Next
    End Sub
    Public Sub EmployeeShow()
        Dim dbCall As New eCommDBCall
        EmployeeList(dbCall.ShowEmployee())
    End Sub
    Public Sub EmployeeSerachWN(ByVal sStr As String)
        Dim dbCall As New eCommDBCall
        EmployeeList(dbCall.ShowEmployeeByWN(sStr))
    End Sub
    Function toKey(ByVal ID) As String
        ' For example, ID 17 becomes the key "e17".
        Return ("e" & ID)
    End Function
    Function fromKey(ByRef Key As String)
        ' Drops the first character, so "e17" gives "17"; the result is still a string, and the
        ' caller converts it.
        Return Mid(Key, 2)
    End Function

    ''' <summary>
    ''' The department list: the names of ShowBM. An employee's department is kept in EType.
    ''' </summary>
    Public Sub BMShow()
        ETypeComboBox.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim data As Collection = dbCall.ShowBM()
        Dim m As BM
        For Each m In data
            ETypeComboBox.Items.Add(m.MC)
        Next
    End Sub

    ''' <summary>
    ''' Fills the fields with the employee whose ID is sEmployeeID; EmployeeIDTextBox keeps the ID
    ''' that 修改 and 删除 act on. A hire date that is not a date (none was given) shows as today.
    ''' </summary>
    Public Sub EmployeeShowByID(ByVal sEmployeeID As Short)
        Dim dbCall As New eCommDBCall
        Dim data As Collection = dbCall.ShowEmployeeByID(sEmployeeID)
        Dim m As Employee
        ' Each returned record overwrites the fields, so with several records the last one shows,
        ' and with none the fields keep what they held.
        For Each m In data
            Me.EmployeeIDTextBox.Text = m.ID
            Me.EmployeeNameTextBox.Text = m.EmployeeName
            Me.SexComboBox.Text = m.Sex
            Me.AgeTextBox.Text = m.Age
            Me.ETypeComboBox.Text = m.EType
            Me.PosiTextBox.Text = m.Posi
            Me.DegreenTextBox.Text = m.Degreen
            Me.PhoneTextBox.Text = m.Phone
            Me.CardTextBox.Text = m.Card
            Me.LicenseTextBox.Text = m.License
            If IsDate(m.PyTime) Then
                Me.PyTimeDateTimePicker.Value = CDate(m.PyTime)
            Else
                Me.PyTimeDateTimePicker.Value = Today
            End If
            Me.StatusComboBox.Text = m.Status
            Me.AddressTextBox.Text = m.Address
            Me.DescriTextBox.Text = m.Descri
        Next
    End Sub

    ''' <summary>
    ''' Blanks every entry field, including EmployeeIDTextBox, so edit and delete refuse to act
    ''' until another employee is selected; the hire date resets to today.
    ''' </summary>
    Private Sub QK()
        Me.EmployeeIDTextBox.Text = ""
        Me.EmployeeNameTextBox.Text = ""
        Me.SexComboBox.Text = ""
        Me.AgeTextBox.Text = ""
        Me.ETypeComboBox.Text = ""
        Me.PosiTextBox.Text = ""
        Me.DegreenTextBox.Text = ""
        Me.PhoneTextBox.Text = ""
        Me.CardTextBox.Text = ""
        Me.LicenseTextBox.Text = ""
        Me.PyTimeDateTimePicker.Value = Today
        Me.StatusComboBox.Text = ""
        Me.AddressTextBox.Text = ""
        Me.DescriTextBox.Text = ""
    End Sub

    Private Sub frmEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Departments are loaded first so ETypeComboBox already has its items.
        BMShow()
        EmployeeShow()
    End Sub

    Private Sub lstEmployee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEmployee.SelectedIndexChanged
        If lstEmployee.SelectedItems.Count > 0 Then
            ' The key's text, such as "17" from "e17", is converted to Short on the call, so an ID
            ' must fit that range.
            EmployeeShowByID(fromKey(lstEmployee.SelectedItems(0).Name))
        End If
    End Sub

    ''' <summary>
    ''' Button1/Button2 save and cancel a new record, and Button3/Button4 cancel and save an edit.
    ''' Both pairs sit on top of each other, so only one pair is ever shown. Login name, password
    ''' and rights are given in frmPower.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        BMShow()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.EmployeeNameTextBox.Text = "" Then
            MsgBox("员工姓名不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Dim dbCall As New eCommDBCall
            ' No status is sent on add, and the hire date is passed as its Date part only, without
            ' the time.
            dbCall.AddEmployee(Me.EmployeeNameTextBox.Text, Me.AddressTextBox.Text, Me.LicenseTextBox.Text, Me.CardTextBox.Text, Me.PhoneTextBox.Text, Me.SexComboBox.Text, Me.AgeTextBox.Text, Me.PyTimeDateTimePicker.Value.Date, Me.DegreenTextBox.Text, Me.DescriTextBox.Text, Me.ETypeComboBox.Text, Me.PosiTextBox.Text)
            dbCall = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        ' On failure the Catch exits first, so the list is not reloaded and Button1 and Button2
        ' stay visible for another try.
        EmployeeShow()
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        QK()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' An empty ID means no employee is selected, or the fields were cleared by a new record or
        ' a delete.
        If Me.EmployeeIDTextBox.Text = "" Then
            MsgBox("没有选择修改内容或内容为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.EmployeeNameTextBox.Text = "" Then
            MsgBox("员工姓名不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' ModifyEmployee takes Age before Sex, and Status, which AddEmployee does not.
            Dim dbCall As New eCommDBCall
            dbCall.ModifyEmployee(Me.EmployeeIDTextBox.Text, Me.EmployeeNameTextBox.Text, Me.AddressTextBox.Text, Me.LicenseTextBox.Text, Me.CardTextBox.Text, Me.PhoneTextBox.Text, Me.AgeTextBox.Text, Me.SexComboBox.Text, Me.PyTimeDateTimePicker.Value.Date, Me.DegreenTextBox.Text, Me.DescriTextBox.Text, Me.ETypeComboBox.Text, Me.StatusComboBox.Text, Me.PosiTextBox.Text)
            dbCall = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        EmployeeShow()
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        ' The edit pair is hidden only after a successful save, because the Catch exits before
        ' this.
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Reloading the stored record from the database throws away unsaved edits; the ID text is
        ' converted to Short.
        If Me.EmployeeIDTextBox.Text <> "" Then EmployeeShowByID(Me.EmployeeIDTextBox.Text)
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If Me.EmployeeIDTextBox.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' With DefaultButton2, No is the default, so pressing Enter does not delete.
        Dim bck As Object = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示")
        ' Any answer other than Yes, including closing the box, leaves the record in place.
        If bck = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteEmployee(Me.EmployeeIDTextBox.Text)
            dbCall = Nothing
            ' Fields are cleared after the delete so the removed employee's ID cannot be edited or
            ' deleted again.
            QK()
            EmployeeShow()
        End If
    End Sub

    ''' <summary>
    ''' 显示全部, or an empty search text, lists everyone; otherwise the chosen field must contain
    ''' the text. Quotes are doubled so the text stays inside the SQL string literal.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The base condition lets a filter be appended with " and ".
        Dim sStr As String = "select * from employee where EmployeeID>=1"
        Dim sField As String = ""
        ' Choices other than these three leave sField empty, which skips the filter.
        Select Case ToolStripComboBox1.Text
            Case "姓名"
                sField = "EmployeeName"
            Case "部门"
                sField = "EType"
            Case "职务"
                sField = "Posi"
        End Select
        If sField <> "" AndAlso ToolStripTextBox1.Text <> "" Then
            ' For example, field Posi and text ab'c give: and Posi like '%ab''c%'.
            sStr = sStr & " and " & sField & " like '%" & Replace(ToolStripTextBox1.Text, "'", "''") & "%'"
        End If
        EmployeeSerachWN(sStr)
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class

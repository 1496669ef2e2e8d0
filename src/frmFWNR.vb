''' <summary>
''' Keeps the FWNR table of DrabeDexDataSet in a grid through a typed table adapter, and inserts,
''' updates and deletes single rows with that adapter's queries. After each write the table is
''' filled again so the grid shows the database rows, and then the adapter's connection is closed.
''' Toolbar buttons switch between add mode (Button1 saves, Button2 cancels) and edit mode (Button4
''' saves, Button3 cancels) by changing which buttons are visible. The type combo drives the name
''' combo: picking a type writes its ID into Label3, and leaving the combo loads the names for that
''' ID.
''' </summary>
Public Class frmFWNR

    ''' <summary>
    ''' Maps a permission code to the toolbar button it guards: 203 to ToolStripButton1 (add), 204
    ''' to ToolStripButton2 (edit), 205 to ToolStripButton3 (print) and 206 to ToolStripButton8
    ''' (delete); any other code changes nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Int32)
        Select Case i
            Case 203 '新建
                ToolStripButton1.Enabled = False
            Case 204 '修改-审核
                ToolStripButton2.Enabled = False
            Case 205
                ToolStripButton3.Enabled = False

            Case 206 '删除-撤销
                ToolStripButton8.Enabled = False

            Case Else
                ' do nothing.
        End Select

    End Sub

    Private Sub FWNRBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits pending control edits and EndEdit pushes them into the bound row, so
        ' UpdateAll sees the change.
        Me.Validate()
        Me.FWNRBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet)

    End Sub

    Private Sub frmFWNR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every FWNR row into the grid and then closes the connection, the same pattern each
        ' query in this form follows.
        Me.FWNRTableAdapter.Fill(Me.DrabeDexDataSet.FWNR)
        Me.FWNRTableAdapter.Connection.Close()

        Dim i As Int32

        ' Runs with the main form's status label text before any TestPower check below.
        GetPo(frmMain.ToolStripStatusLabel5.Text)

        ' Each code from 203 to 206 is checked on its own; for example, if only TestPower(205) is
        ' False, only the print button is disabled.
        For i = 203 To 206
            If TestPower(i) = False Then
                DisableMenu(i)

            End If
        Next

    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        frmFWLX.Show()
    End Sub

    Private Sub FWNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FWNRDataGridView.CellContentClick

    End Sub

    Private Sub QK()
        ' Price resets to "0" rather than to empty, so an untouched price passes both price checks
        ' in Button1_Click.
        Me.LXComboBox.Text = ""
        Me.MCComboBox.Text = ""
        Me.PriceTextBox.Text = "0"
        Me.DateOnDateTimePicker.Value = Today
        Me.DescriTextBox.Text = ""
    End Sub

    Private Sub FWNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles FWNRDataGridView.CellFormatting
        ' Even row indexes (0, 2, 4) get AntiqueWhite and odd ones get PowderBlue, which gives
        ' alternating bands; the event fires per cell as it is painted.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = System.Drawing.Color.PowderBlue
        End If

    End Sub

    Public Sub FWLXShow()
        Dim dbCall As eCommDBCall
        Dim MyCts As Collection
        Dim tempFWLX As LX
        ' Cleared first so that repeated calls from the add button do not add duplicate entries.
        Me.LXComboBox.Items.Clear()

        dbCall = New eCommDBCall
        MyCts = dbCall.ShowFWLX

        For Each tempFWLX In MyCts
            ' The combo holds only text; the matching ID is looked up later by FWLXShowByMC when a
            ' selection is made.
            Me.LXComboBox.Items.Add(tempFWLX.LX)
        Next

    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Call QK()
        FWLXShow()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False

    End Sub


    Public Sub FWLXShowByMC(ByVal sMC As String)
        Dim SP2 As eCommDBCall
        Dim MyCts As Collection
        Dim tempFWLX As LX

        ' Cleared first, so with no match Label3 stays empty and LXComboBox_LostFocus skips
        ' loading names; with several matches the last ID stays.
        Me.Label3.Text = ""

        SP2 = New eCommDBCall
        MyCts = SP2.ShowFWLXByMC(sMC)

        For Each tempFWLX In MyCts
            Me.Label3.Text = tempFWLX.ID
        Next

    End Sub

    Public Sub FWMCShowByLX(ByVal sLXID As Int32)
        Dim SP2 As eCommDBCall
        Dim MyCts As Collection
        Dim tempFWMC As MC

        ' Old names are dropped so that only those for the given type ID remain.
        Me.MCComboBox.Items.Clear()

        SP2 = New eCommDBCall
        MyCts = SP2.ShowFWMCByLX(sLXID)

        For Each tempFWMC In MyCts
            Me.MCComboBox.Items.Add(tempFWMC.MC)
            ' Overwritten on each pass, so Label4 ends with the last item's ID and is left
            ' unchanged by an empty collection.
            Me.Label4.Text = tempFWMC.ID
        Next

    End Sub

    Private Sub LXComboBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LXComboBox.LostFocus
        ' Both tests are needed: typed text that matched no type leaves Label3 empty, and its text
        ' is converted to Int32 for the call.
        If Me.LXComboBox.Text <> "" AndAlso Me.Label3.Text <> "" Then
            FWMCShowByLX(Me.Label3.Text)
        End If

    End Sub

    Private Sub LXComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LXComboBox.SelectedIndexChanged
        ' Each change of selection refreshes Label3 before focus leaves the combo.
        FWLXShowByMC(Me.LXComboBox.Text)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in order (type, name, empty price, numeric price), and the first failure
        ' shows a message and stops.
        If Me.LXComboBox.Text = "" Then
            MsgBox("服务类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
        Else
            If Me.MCComboBox.Text = "" Then
                MsgBox("服务名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Else
                If Me.PriceTextBox.Text = "" Then
                    MsgBox("价格不能为空", MsgBoxStyle.Exclamation, "提示 ")
                ElseIf Not IsNumeric(Me.PriceTextBox.Text) Then
                    MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    Try
                        ' The price goes in as text that IsNumeric has already accepted, together
                        ' with the picker's date.
                        Me.FWNRTableAdapter.InsertQuery(Me.LXComboBox.Text, Me.MCComboBox.Text, Me.PriceTextBox.Text, Me.DateOnDateTimePicker.Value, Me.DescriTextBox.Text)
                        Me.FWNRTableAdapter.Fill(Me.DrabeDexDataSet.FWNR)
                        Me.FWNRTableAdapter.Connection.Close()
                    Catch ex As System.Data.DBConcurrencyException
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                        Exit Sub
                    Catch ex As System.Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                        Exit Sub
                    End Try

                    ' Reached only after the insert and refill succeed, and hiding both buttons
                    ' leaves add mode.
                    MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
                    Me.Button1.Visible = False
                    Me.Button2.Visible = False

                End If

            End If

        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancel reloads the grid from the database and leaves add mode without writing anything.
        Me.FWNRTableAdapter.Fill(Me.DrabeDexDataSet.FWNR)
        Me.FWNRTableAdapter.Connection.Close()
        Me.Button1.Visible = False
        Me.Button2.Visible = False

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.LXComboBox.Text = "" Then
            MsgBox("服务类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
        Else
            If Me.MCComboBox.Text = "" Then
                MsgBox("服务名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Else
                If Me.PriceTextBox.Text = "" Then
                    MsgBox("价格不能为空", MsgBoxStyle.Exclamation, "提示 ")
                ElseIf Not IsNumeric(Me.PriceTextBox.Text) Then
                    MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    Try
                        ' Updates the row whose ID is in FWNRIDTextBox, using the same five field
                        ' values as the insert.
                        Me.FWNRTableAdapter.UpdateQuery(Me.LXComboBox.Text, Me.MCComboBox.Text, Me.PriceTextBox.Text, Me.DateOnDateTimePicker.Value, Me.DescriTextBox.Text, Me.FWNRIDTextBox.Text)
                        Me.FWNRTableAdapter.Fill(Me.DrabeDexDataSet.FWNR)
                        Me.FWNRTableAdapter.Connection.Close()
                    Catch ex As System.Data.DBConcurrencyException
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                        Exit Sub
                    Catch ex As System.Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                        Exit Sub
                    End Try

                    MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
                    ' Hiding both buttons leaves edit mode, but only after the update and refill
                    ' succeed.
                    Me.Button3.Visible = False
                    Me.Button4.Visible = False

                End If

            End If

        End If


    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        ' Shows only the edit-mode pair, which hides add mode's save and cancel buttons.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim msg, info, res
        ' An empty ID means no record is current, so no confirmation is asked.
        If Me.FWNRIDTextBox.Text = "" Then
            msg = "内容为空！删除无法进行。" '定义消息变量
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ") '弹出消息框

        Else
            info = "您是否确定要删除该项记录"
            ' DefaultButton2 makes No the default, so pressing Enter does not delete.
            res = MsgBox(info, MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")

            If res = vbYes Then

                Try
                    ' If the delete throws, the refill is skipped and the grid keeps its old rows.
                    FWNRTableAdapter.DeleteQuery(Me.FWNRIDTextBox.Text)
                    FWNRTableAdapter.Fill(DrabeDexDataSet.FWNR)
                    Me.FWNRTableAdapter.Connection.Close()
                Catch ex As System.Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                End Try
            Else

            End If

        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Cancel for edit mode reloads the grid and hides the edit pair.
        Me.FWNRTableAdapter.Fill(Me.DrabeDexDataSet.FWNR)
        Me.FWNRTableAdapter.Connection.Close()
        Me.Button3.Visible = False
        Me.Button4.Visible = False

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Title, centred alignment and landscape layout are set before the grid is sent to the
        ' printer object.
        Me.DgVprint1.Alignment = System.Drawing.StringAlignment.Center

        Me.DgVprint1.MainTitle = "服务内容明细表"
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.Landscape

        Me.DgVprint1.Print(Me.FWNRDataGridView, False)

    End Sub
End Class

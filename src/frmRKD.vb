''' <summary>
''' Maintains receipt headers in the RKD table and their item lines in RKDNR, both held in
''' DrabeDexDataSet3 and reloaded through table adapters after changes. The lines grid is reloaded
''' by the number in BHTextBox whenever that text changes, the form or Button5 gets focus, or a line
''' is deleted. Button visibility acts as the mode: ToolStripButton1 shows Button1, Button2 and
''' Button5 for creating a receipt, and ToolStripButton2 shows Button3 and Button4 for editing one.
''' A status of 审核 blocks editing, deleting and line changes. Approving copies each grid line into
''' DQKC and KCZNR under a KCZ header, and unapproving or deleting removes those rows by the same
''' number and resets the delivery note through FH.
''' </summary>
Public Class frmRKD

    Private Sub RKDBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.RKDBindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet3)

    End Sub

    ''' <summary>
    ''' Reloads the lines for the number in BHTextBox each time the form receives focus.
    ''' </summary>
    Private Sub frmRKD_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Me.RKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKDNR, Me.BHTextBox.Text)

    End Sub
    ''' <summary>
    ''' Turns off the toolbar buttons tied to one permission code from the 43 to 48 loop in
    ''' frmRKD_Load. Code 43 covers ToolStripButton1 and the three line buttons, and 44 covers
    ''' ToolStripButton2 and the same line buttons. Code 46 covers the handlers that set status 审核
    ''' and 未审核, 47 covers printing and 48 covers deleting. Code 45, and any other code, matches no
    ''' case and changes nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 43
                Me.ToolStripButton1.Enabled = False
                Me.ToolStripButton4.Enabled = False
                Me.ToolStripButton10.Enabled = False
                Me.ToolStripButton14.Enabled = False
            Case 44
                Me.ToolStripButton2.Enabled = False
                Me.ToolStripButton4.Enabled = False
                Me.ToolStripButton10.Enabled = False
                Me.ToolStripButton14.Enabled = False
            Case 46
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
            Case 47
                Me.ToolStripButton3.Enabled = False
            Case 48
                Me.ToolStripButton8.Enabled = False

        End Select
    End Sub
    ''' <summary>
    ''' Loads every receipt header, fills the four pick lists, then applies permissions. The order
    ''' matters: the line buttons are switched on first, so a failed TestPower check in the loop can
    ''' still switch them off again.
    ''' </summary>
    Private Sub frmRKD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()

        Me.Em()
        Me.CK()
        Me.BM()
        Me.GYS()
        ' ToolStripButton4, 10 and 14 are enabled only when at least one of the create or edit
        ' buttons is enabled at this point, which is before any permission is checked.
        If ToolStripButton1.Enabled = True Or ToolStripButton2.Enabled = True Then
            ToolStripButton4.Enabled = True
            ToolStripButton10.Enabled = True
            ToolStripButton14.Enabled = True
        End If
        ' GetPo receives the text of the main form's ToolStripStatusLabel5 and runs before any
        ' TestPower call.
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' Codes 43 through 48 are tested one by one, and each failing code is passed to
        ' DisableMenu. For example, a failed 47 disables only ToolStripButton3, so printing
        ' becomes unavailable.
        For i = 43 To 48
            If TestPower(i) = False Then DisableMenu(i)

        Next
    End Sub
    ''' <summary>
    ''' Clears the header fields and RKDIDTextBox. GYSComboBox and DateOnDateTimePicker keep their
    ''' values.
    ''' </summary>
    Private Sub QK()
        ' Blanking BHTextBox raises its TextChanged handler, which refills the lines grid for an
        ' empty number before ToolStripButton1 sets the new one.
        Me.BHTextBox.Text = ""
        Me.RKDIDTextBox.Text = ""
        Me.CKComboBox.Text = ""
        Me.LXComboBox.Text = ""

        Me.DHDTextBox.Text = ""
        Me.StatusTextBox.Text = ""
        Me.JBRComboBox.Text = ""
        Me.BMComboBox.Text = ""
        Me.DescriTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Starts a new receipt. It clears the header, shows the create-mode buttons (Button1 saves,
    ''' Button2 cancels, and Button5 opens frmDHDXZ) and hides the edit-mode pair.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()

        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        Me.Button5.Visible = True
        ' The receipt date defaults to today, and Button1 inserts that value unless the user
        ' changes it.
        Me.DateOnDateTimePicker.Value = Today()
        ' Builds the number from zero-padded date and time parts. For example, hour 9, minute 5 and
        ' second 7 add "090507" to the end.
        Me.BHTextBox.Text = "RKD" & DateTime.Now.ToString("yyyyMMddHHmmss")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.DQKCTableAdapter.DeleteQuery(Me.BHTextBox.Text)
        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button5.Visible = False


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        Me.Button5.Visible = False
    End Sub
    ''' <summary>
    ''' Each of the four loaders clears its combo box before adding, so calling one again replaces
    ''' its entries instead of duplicating them. Every item in the collection from eCommDBCall is
    ''' taken as the loop variable's type, so the collection must hold only that type.
    ''' </summary>
    Public Sub CK()
        Me.CKComboBox.Items.Clear()
        Dim cll As New eCommDBCall
        Dim Coll As Collection = cll.ShowCK
        Dim crl As CK
        ' Only the MC text goes into the list, and the picked text is what the insert and update
        ' queries store.
        For Each crl In Coll

            Me.CKComboBox.Items.Add(crl.MC)
        Next
    End Sub

    ''' <summary>
    ''' Follows the same pattern as CK, but lists each employee's EmployeeName for the JBR field.
    ''' </summary>
    Public Sub Em()
        JBRComboBox.Items.Clear()

        Dim oCall As New eCommDBCall
        Dim pColl As Collection = oCall.ShowEmployee
        Dim rp As Employee
        For Each rp In pColl
            JBRComboBox.Items.Add(rp.EmployeeName)

        Next rp
    End Sub
    ''' <summary>
    ''' Fills the GYS list the same way. Button1 and Button3 both refuse to save while GYSComboBox
    ''' is empty.
    ''' </summary>
    Public Sub GYS()
        Me.GYSComboBox.Items.Clear()
        Dim cll As New eCommDBCall
        Dim Coll As Collection = cll.ShowGYS
        Dim crl As GYS
        For Each crl In Coll

            Me.GYSComboBox.Items.Add(crl.MC)
        Next

    End Sub
    ''' <summary>
    ''' Fills the BM list from eCommDBCall.ShowBM, using each item's MC text.
    ''' </summary>
    Public Sub BM()
        Me.BMComboBox.Items.Clear()
        Dim cll As New eCommDBCall
        Dim Coll As Collection = cll.ShowBM
        Dim crl As BM
        For Each crl In Coll

            Me.BMComboBox.Items.Add(crl.MC)
        Next
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.DHDTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Me.CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Me.GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            Me.RKDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.GYSComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, Me.DHDTextBox.Text)

            Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
            Me.RKDTableAdapter.Connection.Close()

        Catch dbcex As DBConcurrencyException
            MsgBox(dbcex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")

        Me.Button1.Visible = False
        Me.Button2.Visible = False

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmDHDXZ.Show()
    End Sub

    ''' <summary>
    ''' Deletes the whole receipt after a confirmation, and only while it is not approved and has an
    ''' ID. Related rows are removed by number from KCZ, KCZNR, DQKC and RKDNR, so each call uses
    ''' whatever BH is in BHTextBox when it runs.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click

        ' Only a trimmed status of exactly 审核 blocks the delete; any other text lets it continue.
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else

            If Me.RKDIDTextBox.Text = "" Then
                Dim strWarning As String = "内容为空！删除无法进行。"
                MsgBox(strWarning, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            Else
                Dim response = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
                If response = MsgBoxResult.Yes Then


                    ' The delivery note named in DHDTextBox is set back to 审核 before any row is
                    ' removed.
                    Me.DHDTableAdapter.FH("审核", Me.DHDTextBox.Text)
                    ' The header row is deleted by its integer ID, so RKDIDTextBox must hold
                    ' whole-number text for CInt to succeed.
                    Me.RKDTableAdapter.DeleteQuery(CInt(Me.RKDIDTextBox.Text))
                    Me.KCZTableAdapter.DeleteQuery(Me.BHTextBox.Text)
                    Me.KCZNRTableAdapter.DeleteQuery(Me.BHTextBox.Text)
                    Me.DQKCTableAdapter.DeleteQuery(Me.BHTextBox.Text)
                    Me.RKDNRTableAdapter.DELETEQUERYBH(Me.BHTextBox.Text)

                    ' Reloads every header rather than filtering by number, because the deleted
                    ' header no longer exists.
                    Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
                    Me.RKDTableAdapter.Connection.Close()

                Else

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Approves the receipt. It writes one KCZ header and, for every line in the grid, one DQKC row
    ''' and one KCZNR row. It then sets the delivery note to 入库 and the receipt status to 审核. The
    ''' checks run in order: a missing ID first, then an existing 审核 status, then the confirmation.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click

        If Me.RKDIDTextBox.Text = "" Then
            Dim strWarning As String = "内容为空！审核无法进行。"
            MsgBox(strWarning, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            Dim response = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
            If response = MsgBoxResult.Yes Then

                ' The KCZ header reuses the receipt's number, date, type, warehouse, handler,
                ' department and description. The fifth argument is always an empty string.
                Me.KCZTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, "", Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text)
                Dim i As Integer
                Dim SPBM As String
                Dim SPMC As String
                Dim SL As String
                Dim DJ As String
                Dim GuiG As String
                Dim JLDW As String
                Dim Descri As String
                ' Lines are read from the grid by column position, not from the dataset: cell 2 is
                ' SPBM, 3 SPMC, 4 SL, 5 DJ, 6 GuiG, 7 JLDW and 8 Descri. Reordering the grid
                ' columns changes what gets stored.
                For i = 0 To Me.RKDNRDataGridView.RowCount - 1
                    SPBM = Convert.ToString(Me.RKDNRDataGridView.Rows(i).Cells(2).Value)
                    SPMC = Convert.ToString(Me.RKDNRDataGridView.Rows(i).Cells(3).Value)
                    SL = Convert.ToString(Me.RKDNRDataGridView.Rows(i).Cells(4).Value)
                    DJ = Convert.ToString(Me.RKDNRDataGridView.Rows(i).Cells(5).Value)
                    GuiG = Convert.ToString(Me.RKDNRDataGridView.Rows(i).Cells(6).Value)
                    JLDW = Convert.ToString(Me.RKDNRDataGridView.Rows(i).Cells(7).Value)
                    Descri = Convert.ToString(Me.RKDNRDataGridView.Rows(i).Cells(8).Value)

                    ' DJ * SL multiplies two strings, so both are converted to Double first; for
                    ' example, DJ "2.5" and SL "4" give an amount of 10. CDec on SL and DJ needs
                    ' numeric text. DQKC gets today's date, not the receipt date.
                    Me.DQKCTableAdapter.InsertQuery(Me.BHTextBox.Text, SPBM, CDec(DJ), CDec(SL), CDec(DJ * SL), Today, Me.CKComboBox.Text)
                    ' KCZNR receives quantity before price (SL then DJ), which is the opposite
                    ' order to DQKC.
                    Me.KCZNRTableAdapter.InsertQuery(Me.BHTextBox.Text, SPBM, SPMC, CDec(SL), CDec(DJ), GuiG, JLDW, Descri)


                Next
                ' The delivery note and the receipt status change only after every line row has
                ' been written.
                Me.DHDTableAdapter.FH("入库", Me.DHDTextBox.Text)
                ' SH receives the new status and then the receipt ID twice.
                Me.RKDTableAdapter.SH("审核", CInt(Me.RKDIDTextBox.Text), CInt(Me.RKDIDTextBox.Text))
                ' Refilling by number leaves only this receipt in the header grid.
                Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, Me.BHTextBox.Text)
                Me.RKDTableAdapter.Connection.Close()

            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Reverses approval. It sets the delivery note back to 审核 and the receipt to 未审核, then deletes
    ''' the DQKC, KCZ and KCZNR rows carrying this number. The receipt's own RKDNR lines stay, so
    ''' approving again rebuilds the same rows from them.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click

        If Me.RKDIDTextBox.Text = "" Then
            Dim strWarning As String = "内容为空！撤销审核无法进行。"
            MsgBox(strWarning, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' Only a trimmed status of exactly 未审核 stops here; any other status goes on to the
        ' confirmation.
        If Trim(Me.StatusTextBox.Text) = "未审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            Dim response = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
            If response = MsgBoxResult.Yes Then
                Me.DHDTableAdapter.FH("审核", Me.DHDTextBox.Text)

                Me.RKDTableAdapter.SH("未审核", CInt(Me.RKDIDTextBox.Text), CInt(Me.RKDIDTextBox.Text))
                Me.DQKCTableAdapter.DeleteQuery(Me.BHTextBox.Text)
                Me.KCZTableAdapter.DeleteQuery(Me.BHTextBox.Text)
                Me.KCZNRTableAdapter.DeleteQuery(Me.BHTextBox.Text)

                Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, Me.BHTextBox.Text)
                Me.RKDTableAdapter.Connection.Close()

            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints the header grid RKDDataGridView, not the lines grid, centred under the title set on
    ''' DgVprint1.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        DgVprint1.Alignment = StringAlignment.Center

        DgVprint1.MainTitle = "入库单明细表"


        DgVprint1.PrintType = VBprinter.DGVprint.mytype.式样1

        DgVprint1.Print(RKDDataGridView, False)
    End Sub

    ''' <summary>
    ''' Enters edit mode, unless the receipt is already approved. It shows Button3 (save changes)
    ''' and Button4 (cancel) and hides the create pair.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Me.Button3.Visible = True
        Me.Button4.Visible = True
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.DHDTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Me.CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Me.GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            Me.RKDTableAdapter.UpdateQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.GYSComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, CInt(Me.RKDIDTextBox.Text), CInt(Me.RKDIDTextBox.Text))

            Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, Me.BHTextBox.Text)
            Me.RKDTableAdapter.Connection.Close()

        Catch dbcex As DBConcurrencyException
            MsgBox(dbcex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmRKDNRA.Show()

    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmRKDNRM.Show()
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Me.RKDNRDataGridView.CurrentCell.Value.ToString = "" Then
            Dim strWarning As String = "内容为空！删除无法进行。"
            MsgBox(strWarning, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If

        Dim response = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
        If response = MsgBoxResult.Yes Then
            Me.RKDNRTableAdapter.DeleteQuery(CInt(Me.RKDNRDataGridView.CurrentCell.Value.ToString))

            Me.RKDNRTableAdapter.FillBy(Me.DrabeDexDataSet3.RKDNR, CInt(Me.BHTextBox.Text))

            Me.RKDNRTableAdapter.Connection.Close()
        Else

        End If

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click


        Me.Close()
    End Sub

    Private Sub RKDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RKDNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Alternates row colours by index: even rows get AntiqueWhite and odd rows PowderBlue. For row
    ''' 3, 3 Mod 2 = 1, so it is PowderBlue. RKDDataGridView_CellFormatting applies the same scheme
    ''' to the header grid.
    ''' </summary>
    Private Sub RKDNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RKDNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite

        Else
            e.CellStyle.BackColor = Color.PowderBlue

        End If

    End Sub

    Private Sub RKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RKDDataGridView.CellContentClick

    End Sub

    Private Sub RKDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite

        Else
            e.CellStyle.BackColor = Color.PowderBlue

        End If

    End Sub

    ''' <summary>
    ''' Opens frmDHDXZ modally, so the code here waits until that form closes.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        frmDHDXZ.ShowDialog()

    End Sub

    ''' <summary>
    ''' Saves a new receipt header. Unlike the edit save in Button3_Click_1, it does not require
    ''' DHDTextBox to be filled. On any exception it shows the message and exits, so the success
    ''' message and the exit from create mode happen only after the insert, the FH call and the
    ''' refill all succeed.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.BHTextBox.Text = "" Then
            MsgBox("入库单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Me.CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Me.GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            ' The delivery note is marked 入库 through frmDHD's adapter after the receipt row is
            ' inserted.
            Me.RKDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.GYSComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, Me.DHDTextBox.Text)
            frmDHD.DHDTableAdapter.FH("入库", Me.DHDTextBox.Text)

            Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, Me.BHTextBox.Text)
            Me.RKDTableAdapter.Connection.Close()

        Catch dbcex As DBConcurrencyException
            MsgBox(dbcex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")

        ' Hiding Button2 here also removes the way to discard this receipt's lines through
        ' Button2_Click_1.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Saves edits to the current header. All seven checked fields must be non-empty, and
    ''' RKDIDTextBox must hold an integer for CInt. UpdateQuery gets the ID twice after the field
    ''' values; DHDTextBox is checked but not passed.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Me.BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.DHDTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Me.CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Me.GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            Me.RKDTableAdapter.UpdateQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.GYSComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, CInt(Me.RKDIDTextBox.Text), CInt(Me.RKDIDTextBox.Text))

            Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, Me.BHTextBox.Text)
            Me.RKDTableAdapter.Connection.Close()

        Catch dbcex As DBConcurrencyException
            MsgBox(dbcex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False


    End Sub

    ''' <summary>
    ''' Leaves edit mode without saving and reloads every header from the database.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()

    End Sub

    ''' <summary>
    ''' Cancels a new receipt from create mode. Only the RKDNR lines stored under the generated
    ''' number are deleted; no header row is touched.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.RKDNRTableAdapter.DELETEQUERYBH(Me.BHTextBox.Text)

        Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
        Me.RKDTableAdapter.Connection.Close()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Runs on every change to BHTextBox, including QK clearing it and ToolStripButton1 setting a
    ''' new number. A new receipt therefore loads lines first for an empty number and then for the
    ''' generated one. Errors are shown in a message box and are not rethrown.
    ''' </summary>
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged

        Try
            Me.RKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKDNR, Me.BHTextBox.Text)
            Me.RKDNRTableAdapter.Connection.Close()
        Catch dbcex As DBConcurrencyException
            MsgBox(dbcex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Re-reads the lines for the current number whenever Button5 gets focus, so lines written
    ''' elsewhere in the meantime appear in the grid.
    ''' </summary>
    Private Sub Button5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.GotFocus
        Me.RKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKDNR, Me.BHTextBox.Text)
        Me.RKDNRTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Opens frmRKDNRA without waiting for it, and only while the receipt is not approved.
    ''' </summary>
    Private Sub ToolStripButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else

            frmRKDNRA.Show()

        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected line by the integer in column 0 of the current row. It first checks the
    ''' status, then checks for an empty grid, then asks for confirmation. Afterwards it refills the
    ''' lines for the current number.
    ''' </summary>
    Private Sub ToolStripButton14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click


        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' A RowCount of 0 means there are no lines, so the handler ends before asking for
        ' confirmation.
        If Me.RKDNRDataGridView.RowCount = 0 Then
            Dim strWarning As String = "内容为空！删除无法进行。"
            MsgBox(strWarning, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            Dim response = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
            If response = MsgBoxResult.Yes Then

                Me.RKDNRTableAdapter.DeleteQuery(CInt(Me.RKDNRDataGridView.CurrentRow.Cells(0).Value.ToString))

                Me.RKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKDNR, Me.BHTextBox.Text)


                Me.RKDNRTableAdapter.Connection.Close()

            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Filters the header grid by the field named in ToolStripComboBox1. For every choice except
    ''' 显示全部, empty search text leaves the grid unchanged. The checks are separate Ifs, but the
    ''' combo text can equal only one value, so at most one branch runs.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If Me.ToolStripComboBox1.Text = "显示全部" Then

            Me.RKDTableAdapter.Fill(Me.DrabeDexDataSet3.RKD)
            Me.RKDTableAdapter.Connection.Close()
        End If
        If Me.ToolStripComboBox1.Text = "入库单编号" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByBH(Me.DrabeDexDataSet3.RKD, Me.ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()

            End If
        End If
        If Me.ToolStripComboBox1.Text = "入库类型" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByLX(Me.DrabeDexDataSet3.RKD, Me.ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()

            End If
        End If
        If Me.ToolStripComboBox1.Text = "仓库" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByCK(Me.DrabeDexDataSet3.RKD, Me.ToolStripTextBox1.Text)


            End If
        End If
        If Me.ToolStripComboBox1.Text = "供应商" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByGYS(Me.DrabeDexDataSet3.RKD, Me.ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()

            End If
        End If

        If Me.ToolStripComboBox1.Text = "状态" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillBySTATUS(Me.DrabeDexDataSet3.RKD, Me.ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()

            End If
        End If
        If Me.ToolStripComboBox1.Text = "经办人" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByJBR(Me.DrabeDexDataSet3.RKD, Me.ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()

            End If
        End If
        If Me.ToolStripComboBox1.Text = "部门" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.RKDTableAdapter.FillByBM(Me.DrabeDexDataSet3.RKD, Me.ToolStripTextBox1.Text)
                Me.RKDTableAdapter.Connection.Close()

            End If
        End If
        ' The date is parsed before the empty-text check, so empty text already fails here: a
        ' message is shown and focus returns to the search box. The later non-empty check
        ' therefore always passes.
        If Me.ToolStripComboBox1.Text = "入库时间" Then
            Dim d As Date

            If Date.TryParse(Me.ToolStripTextBox1.Text, d) Then
            Else
                MessageBox.Show("时间格式错误 ")
                Me.ToolStripTextBox1.Focus()
                Exit Sub
            End If

            If Me.ToolStripTextBox1.Text <> "" Then

                ' ToolStripComboBox2 selects which of five date queries runs: =, >, <, <= or >=.
                ' Any other operator text reloads nothing.
                If Me.ToolStripComboBox2.Text = "=" Then
                    Me.RKDTableAdapter.FillBySJ(Me.DrabeDexDataSet3.RKD, CDate(Me.ToolStripTextBox1.Text))
                    Me.RKDTableAdapter.Connection.Close()

                End If
                If Me.ToolStripComboBox2.Text = ">" Then
                    Me.RKDTableAdapter.FillBySJD(Me.DrabeDexDataSet3.RKD, CDate(Me.ToolStripTextBox1.Text))
                    Me.RKDTableAdapter.Connection.Close()

                End If
                If Me.ToolStripComboBox2.Text = "<" Then
                    Me.RKDTableAdapter.FillBySJX(Me.DrabeDexDataSet3.RKD, CDate(Me.ToolStripTextBox1.Text))
                    Me.RKDTableAdapter.Connection.Close()

                End If
                If Me.ToolStripComboBox2.Text = "<=" Then
                    Me.RKDTableAdapter.FillBySJXD(Me.DrabeDexDataSet3.RKD, CDate(Me.ToolStripTextBox1.Text))
                    Me.RKDTableAdapter.Connection.Close()

                End If
                If Me.ToolStripComboBox2.Text = ">=" Then
                    Me.RKDTableAdapter.FillBySJDD(Me.DrabeDexDataSet3.RKD, CDate(Me.ToolStripTextBox1.Text))
                    Me.RKDTableAdapter.Connection.Close()

                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens frmRKDNRM for changing lines, only while the receipt is not approved and the lines
    ''' grid has at least one row.
    ''' </summary>
    Private Sub ToolStripButton10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            If Me.RKDNRDataGridView.RowCount = 0 Then

                MsgBox("内容为空！", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            Else
                frmRKDNRM.Show()
            End If

        End If
    End Sub
End Class

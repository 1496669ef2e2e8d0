' Loads the CGDD and DHD tables of DrabeDexDataSet3 into the form, fills several combo boxes with
' name lists from eCommDBCall, then switches off toolbar buttons by permission. Each list method
' clears its combo box before adding the MC or EmployeeName strings, so it can be called again
' without duplicating entries. On load, permissions for the user named in frmMain's status label
' are read with GetPo, then codes 31 to 36 are tested one by one. The save handler writes back all
' changed tables of the dataset.
Partial Public Class frmDHD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: Validate commits the value still being typed in the focused control, EndEdit
    ''' pushes the current row into the DataTable, and only then does UpdateAll write every changed
    ''' table in DrabeDexDataSet3. Without EndEdit the row being edited is left out of the save.
    ''' </summary>
    Private Sub DHDBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DHDBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.DHDBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet3)

    End Sub

    ''' <summary>
    ''' Maps a permission code to the toolbar buttons it controls. Code 34 switches off two buttons.
    ''' Codes 33 and any value without a Case leave every button enabled. Buttons are only ever
    ''' disabled here, never re-enabled.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 31
                Me.ToolStripButton1.Enabled = False
            Case 32
                Me.ToolStripButton2.Enabled = False
            Case 34
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
            Case 35
                Me.ToolStripButton3.Enabled = False
            Case 36
                Me.ToolStripButton8.Enabled = False
        End Select
    End Sub


    Private Sub frmDHD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each Fill is followed by closing the adapter's connection, so the connection is not left
        ' open between loads.
        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        Me.CGDDTableAdapter.Connection.Close()
        FKFS()
        CK()
        GYS()
        CGLX()
        Em()
        BM()
        FKFS()
        Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
        Me.DHDTableAdapter.Connection.Close()
        '先取当前用户的权限列表
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' Each code from 31 to 36 is checked separately. For example, if TestPower(34) is False,
        ' both ToolStripButton6 and ToolStripButton7 are disabled, and the loop then goes on to
        ' 35.
        For i = 31 To 36
            If Not TestPower(i) Then '判断页面权限(无权限则隐藏菜单)
                Call DisableMenu(i)
            End If
        Next
    End Sub

    Private Sub QK()
        ' Blanks only the Text of each field. The combo boxes keep their item lists, so they need
        ' not be refilled after clearing.
        BHTextBox.Text = ""
        DDBHTextBox.Text = ""
        CGLXComboBox.Text = ""
        CKComboBox.Text = ""
        GYSComboBox.Text = ""
        JHFSComboBox.Text = ""
        JHRTextBox.Text = ""
        PhoneTextBox.Text = ""
        JHAddressTextBox.Text = ""
        FKYDTextBox.Text = ""
        SFKPComboBox.Text = ""
        FPLXComboBox.Text = ""
        JKFSComboBox.Text = ""
        ZFFSComboBox.Text = ""
        WLGSComboBox.Text = ""
        WLLXRTextBox.Text = ""
        WLPhoneTextBox.Text = ""
        YFJSComboBox.Text = ""
        YunFeiTextBox.Text = ""
        PriceTextBox.Text = ""
        StatusTextBox.Text = ""
        JBRComboBox.Text = ""
        BMComboBox.Text = ""
        DescriTextBox.Text = ""
    End Sub

    '创建仓库下拉列表
    Public Sub CK()
        ' Without this Clear, a second call would append every warehouse name again.
        CKComboBox.Items.Clear()
        Dim bCk As New eCommDBCall
        Dim oCK As CK
        Dim CKList As Microsoft.VisualBasic.Collection
        CKList = bCk.ShowCK
        For Each oCK In CKList
            ' Only the MC string is stored, so a selection gives back text, not the CK object.
            CKComboBox.Items.Add(oCK.MC)
        Next
    End Sub

    '创建采购类型下拉列表
    Public Sub CGLX()

        CGLXComboBox.Items.Clear()

        Dim bCGLX As New eCommDBCall
        Dim oCGLX As CGLX
        Dim CGLXList As Microsoft.VisualBasic.Collection
        CGLXList = bCGLX.ShowCGLX
        For Each oCGLX In CGLXList
            CGLXComboBox.Items.Add(oCGLX.MC)
        Next
    End Sub

    '创建员工下拉列表
    Public Sub Em()
        JBRComboBox.Items.Clear()

        Dim bEm As New eCommDBCall
        Dim user As Employee
        Dim users As Microsoft.VisualBasic.Collection
        users = bEm.ShowEmployee
        For Each user In users
            ' Entries are employee names. Two employees with the same name appear as two identical
            ' items.
            JBRComboBox.Items.Add(user.EmployeeName)
        Next
    End Sub

    '创建供应商下拉列表
    Public Sub GYS()
        GYSComboBox.Items.Clear()

        Dim GYSs As New eCommDBCall
        Dim oGYS As GYS
        Dim GYSList As Microsoft.VisualBasic.Collection
        GYSList = GYSs.ShowGYS
        For Each oGYS In GYSList
            GYSComboBox.Items.Add(oGYS.MC)
        Next
    End Sub

    Public Sub BM()
        BMComboBox.Items.Clear()

        Dim BMs As New eCommDBCall
        Dim oBM As BM
        Dim BMss As Microsoft.VisualBasic.Collection
        BMss = BMs.ShowBM
        For Each oBM In BMss
            BMComboBox.Items.Add(oBM.MC)
        Next
    End Sub

    '创建付款方式下拉列表
    Public Sub FKFS()
        ' FKFS fills ZFFSComboBox, not a box of its own name.
        ZFFSComboBox.Items.Clear()

        Dim ZFFSs As New eCommDBCall
        Dim ZFFS As ZFFS
        Dim ZFFSas As Microsoft.VisualBasic.Collection
        ZFFSas = ZFFSs.ShowZFFS
        For Each ZFFS In ZFFSas
            ZFFSComboBox.Items.Add(ZFFS.MC)
        Next
    End Sub
End Class

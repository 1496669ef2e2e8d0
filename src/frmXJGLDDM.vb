''' <summary>
''' Lets the user pick a BH value and copies that BH's CGSQNR rows into frmCGXJM. On load, ComboBox1
''' is filled with the BH of each CGSQ record. Selecting a BH rebuilds lstCGSQNR from
''' ShowCGSQNRByBH. Button1 then calls DeleteCGXJNRByGLDD with frmCGXJM.Text3 and passes each listed
''' row to AddCGXJNR. It reads and writes frmCGXJM's controls directly, so that form must hold the
''' intended values when Button1 is clicked.
''' </summary>
Public Class frmXJGLDDM

    Public Sub CGShow()
        ' Cleared first so repeated calls do not append duplicate BH entries.
        Me.ComboBox1.Items.Clear()
        Dim sComm As New eCommDBCall
        Dim CGSQSH As Collection = sComm.ShowCGSQSH
        For Each Ck As CGSQ In CGSQSH
            Me.ComboBox1.Items.Add(Ck.BH)
        Next
    End Sub
    ''' <summary>
    ''' Builds the string key used to add and then look up list items, e.g. ID 7 gives "e7".
    ''' </summary>
    Function toKey(ByVal ID) As String
        Return "e" & CStr(ID)
    End Function
    Public Sub CGSQNRSerach(ByVal sBH As String)
        Dim nRowNum As Integer = 0
        Me.lstCGSQNR.Items.Clear()
        Dim snCom As New eCommDBCall
        Dim titlensr As Collection = snCom.ShowCGSQNRByBH(sBH)
        For Each AA2 As CGSQNR In titlensr
            ' The item's text is BM, and the sub-items inserted below at positions 1 to 5 are MC,
            ' GuiG, JLDW, SL and Descri. Button1_Click reads these columns back by index, so the
            ' two places must keep the same order.
            Me.lstCGSQNR.Items.Add(toKey(AA2.ID), CStr(AA2.BM), "")
            With Me.lstCGSQNR.Items.Item(toKey(AA2.ID))
                Me.lstCGSQNR.Items.Item(toKey(AA2.ID)).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(AA2.MC)))
                Me.lstCGSQNR.Items.Item(toKey(AA2.ID)).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, CStr(AA2.GuiG)))
                Me.lstCGSQNR.Items.Item(toKey(AA2.ID)).SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, CStr(AA2.JLDW)))
                Me.lstCGSQNR.Items.Item(toKey(AA2.ID)).SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, CStr(AA2.SL)))
                Me.lstCGSQNR.Items.Item(toKey(AA2.ID)).SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, CStr(AA2.Descri)))
            End With
            nRowNum = nRowNum + 1
        Next
    End Sub


    Private Sub frmXJGLDDA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Me.CGShow()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Call Me.CGSQNRSerach(Me.ComboBox1.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmCGXJM.Text1.Text = Me.ComboBox1.Text
        Me.Button1.Enabled = False
        If lstCGSQNR.SelectedItems IsNot Nothing Then
            Dim i As Integer
            Dim lsComm As New eCommDBCall
            lsComm.DeleteCGXJNRByGLDD(frmCGXJM.Text3.Text)
            For i = 0 To Me.lstCGSQNR.Items.Count - 1
                Debug.Print(Me.lstCGSQNR.Items(i).Text)
                Dim xjbStr1 As String
                Dim xjbStr2 As String
                Dim xjbStr3 As String
                Dim xjbStr4 As String
                Dim xjbStr5 As String
                Dim xjbStr6 As String
                Dim xjbStr7 As String
                Dim xjbStr8 As String
                Dim xjbStr9 As String
                Dim xjbStr10 As String
                Dim xjbStr11 As String

                ' Each listed row is sent with frmCGXJM.Text3 and Combo2 and the selected BH.
                ' Column indices map to fields as 1 = MC, 2 = GuiG, 3 = JLDW, 4 = SL and 5 =
                ' Descri.
                xjbStr1 = frmCGXJM.Text3.Text
                xjbStr2 = Me.lstCGSQNR.Items(i).SubItems(1).Text
                xjbStr3 = Me.lstCGSQNR.Items(i).Text
                xjbStr4 = Me.ComboBox1.Text
                xjbStr5 = Me.lstCGSQNR.Items(i).SubItems(2).Text   'GuiGe
                ' The integer 0 is implicitly converted to the string "0".
                xjbStr6 = 0
                xjbStr7 = Me.lstCGSQNR.Items(i).SubItems(4).Text '数量
                xjbStr8 = 0
                xjbStr9 = Me.lstCGSQNR.Items(i).SubItems(5).Text
                xjbStr10 = Me.lstCGSQNR.Items(i).SubItems(3).Text
                xjbStr11 = frmCGXJM.Combo2.Text
                lsComm.AddCGXJNR(xjbStr1, xjbStr2, xjbStr3, xjbStr5, xjbStr6, xjbStr7, xjbStr10, xjbStr11, xjbStr4)
            Next
            lsComm = Nothing

        Else
        End If

    End Sub

  

End Class

' Shows a menu of picture-box and label pairs, and each click opens a child form inside frmMain.
' GetPo fetches a user's permission string through eCommDBCall and keeps it in PowerS. TestPower
' looks up one numeric permission id in that string. DisableMenu turns off the controls that
' belong to one id, so a disabled pair no longer raises the Click events handled below. GetPo has
' to run before TestPower; until then PowerS is Nothing, InStr returns 0 and every id tests as
' False. Each pair's Click handlers open the same form, and its MouseEnter handlers show a hand
' cursor.
Imports System.data
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports system.Security
Imports system.Security.Cryptography
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses in this class attach to these controls' events.
    ''' PictureBox160 and Label103 are the pair that DisableMenu switches off for id 286.
    ''' </summary>
    Friend WithEvents PictureBox195 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox194 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox193 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox192 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox191 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox190 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox165 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox172 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox173 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox170 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox168 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox169 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox166 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox167 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox164 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox157 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox158 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox159 As System.Windows.Forms.PictureBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents PictureBox160 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox161 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox163 As System.Windows.Forms.PictureBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents PictureBox162 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox179 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox184 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox180 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox189 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox188 As System.Windows.Forms.PictureBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents PictureBox152 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Holds the permission ids as one comma-separated string. GetPo sets it and TestPower reads
    ''' it. It stays Nothing until GetPo has run.
    ''' </summary>
    Dim PowerS As String

    ''' <summary>
    ''' Wraps the id in commas before searching, so it only matches a whole entry. With PowerS
    ''' ",3,9,15,", id 9 searches for ",9," and returns True. Id 1 searches for ",1,", which does
    ''' not occur, so it returns False even though "15" contains the digit 1. An id at the very
    ''' start or end is only found if PowerS also begins and ends with a comma.
    ''' </summary>
    Public Function TestPower(ByVal PowerId As Integer) As Boolean
        ' CompareMethod.Text makes the search case-insensitive, which has no effect on digits and
        ' commas. InStr returns a position of 1 or more on a match and 0 otherwise, so "> 0" turns
        ' the result into a yes or no.
        If InStr(1, PowerS, "," & PowerId & ",", CompareMethod.Text) > 0 Then Return True Else Return False
    End Function
    ''' <summary>
    ''' Loads the permission string for the user name sUserN from whatever collection
    ''' eCommDBCall.GetPowerS returns.
    ''' </summary>
    Public Sub GetPo(ByVal sUserN As String)
        Dim Db As New eCommDBCall
        Dim Clist As Collection
        Clist = Db.GetPowerS(sUserN)
        Dim tt As Employee
        ' Each pass overwrites PowerS, so when the collection holds more than one Employee, the
        ' Powers of the last one is kept. When the collection is empty, PowerS keeps whatever
        ' value it had before.
        For Each tt In Clist
            PowerS = tt.Powers
        Next
    End Sub
    ''' <summary>
    ''' Maps a permission id to the menu controls it covers and sets Enabled to False on them. An id
    ''' with no Case, such as 1 or 200, changes nothing. Nothing here enables controls again, so
    ''' once a pair is disabled it stays that way for the life of the form.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 3
                Me.PictureBox1.Enabled = False
                Me.Label1.Enabled = False
            Case 9
                Me.PictureBox3.Enabled = False
                Me.Label2.Enabled = False
            Case 15
                Me.PictureBox108.Enabled = False
                Me.Label53.Enabled = False
            Case 21
                Me.PictureBox19.Enabled = False
                Me.Label10.Enabled = False
            Case 27
                Me.PictureBox5.Enabled = False
                Me.Label3.Enabled = False
            Case 33
                Me.PictureBox7.Enabled = False
                Me.Label4.Enabled = False
            Case 39
                Me.PictureBox9.Enabled = False
                Me.Label5.Enabled = False
            ' Ids 45, 75, 93, 99, 105, 169 and 185 each disable two picture-box and label pairs
            ' instead of one. Removing one of these permissions therefore greys out two entries in
            ' the menu.
            Case 45
                '收发文
                Me.PictureBox25.Enabled = False
                Me.Label13.Enabled = False
                Me.PictureBox11.Enabled = False
                Me.Label6.Enabled = False
            Case 51
                Me.PictureBox27.Enabled = False
                Me.Label14.Enabled = False
            Case 57
                Me.PictureBox31.Enabled = False
                Me.Label16.Enabled = False
            Case 63
                Me.PictureBox33.Enabled = False
                Me.Label17.Enabled = False
            Case 69
                Me.PictureBox29.Enabled = False
                Me.Label15.Enabled = False
            Case 75
                Me.PictureBox37.Enabled = False
                Me.Label19.Enabled = False
                Me.PictureBox23.Enabled = False
                Me.Label12.Enabled = False
            Case 81
                Me.PictureBox43.Enabled = False
                Me.Label22.Enabled = False
            Case 87
                Me.PictureBox45.Enabled = False
                Me.Label23.Enabled = False
            Case 93
                Me.PictureBox47.Enabled = False
                Me.Label24.Enabled = False
                Me.PictureBox17.Enabled = False
                Me.Label9.Enabled = False
            Case 99
                Me.PictureBox49.Enabled = False
                Me.Label25.Enabled = False
                Me.PictureBox13.Enabled = False
                Me.Label7.Enabled = False
            Case 105
                Me.PictureBox51.Enabled = False
                Me.Label26.Enabled = False
                Me.PictureBox15.Enabled = False
                Me.Label8.Enabled = False
            Case 111
                ' Between ids 133 and 146 every consecutive number has its own Case. Below 133 the
                ' ids go up in steps of 6, and above 146 the gaps are irregular. A new entry must
                ' reuse the exact number that appears in the permission string.
                Me.PictureBox55.Enabled = False
                Me.Label28.Enabled = False
            Case 117
                Me.PictureBox53.Enabled = False
                Me.Label27.Enabled = False
            Case 123
                Me.PictureBox41.Enabled = False
                Me.Label21.Enabled = False
            Case 129
                Me.PictureBox59.Enabled = False
                Me.Label30.Enabled = False
            Case 133
                Me.PictureBox79.Enabled = False
                Me.Label54.Enabled = False
            Case 134
                Me.PictureBox81.Enabled = False
                Me.Label55.Enabled = False
            Case 135
                Me.PictureBox89.Enabled = False
                Me.Label59.Enabled = False
            Case 136
                Me.PictureBox105.Enabled = False
                Me.Label67.Enabled = False
            Case 137
                Me.PictureBox101.Enabled = False
                Me.Label65.Enabled = False
            Case 138
                Me.PictureBox103.Enabled = False
                Me.Label62.Enabled = False
            Case 139
                Me.PictureBox97.Enabled = False
                Me.Label63.Enabled = False
            Case 140
                Me.PictureBox110.Enabled = False
                Me.Label69.Enabled = False
            Case 141
                Me.PictureBox112.Enabled = False
                Me.Label71.Enabled = False
            Case 142
                Me.PictureBox114.Enabled = False
                Me.Label73.Enabled = False
            Case 143
                Me.PictureBox99.Enabled = False
                Me.Label64.Enabled = False
            Case 144
                Me.PictureBox111.Enabled = False
                Me.Label68.Enabled = False
            Case 145
                Me.PictureBox91.Enabled = False
                Me.Label60.Enabled = False
            Case 146
                Me.PictureBox93.Enabled = False
                Me.Label61.Enabled = False
            ' The comment lines after each Case's statements sit on the same level as the next
            ' Case, but they belong to no branch and change nothing at run time.
            Case 149
                Me.PictureBox72.Enabled = False
                Me.Label35.Enabled = False
                '修改折扣
            Case 154
                Me.PictureBox74.Enabled = False
                Me.Label36.Enabled = False
                '客运收入折扣
            Case 159
                Me.PictureBox90.Enabled = False
                Me.Label43.Enabled = False
            Case 164
                Me.PictureBox76.Enabled = False
                Me.Label37.Enabled = False
                '员工费用
            Case 169
                Me.PictureBox78.Enabled = False
                Me.Label38.Enabled = False
                Me.PictureBox39.Enabled = False
                Me.Label20.Enabled = False
            Case 172
                Me.PictureBox80.Enabled = False
                Me.Label39.Enabled = False
            Case 173
                Me.PictureBox104.Enabled = False
                Me.Label51.Enabled = False
            Case 174
                Me.PictureBox92.Enabled = False
                Me.Label45.Enabled = False
            Case 175
                Me.PictureBox94.Enabled = False
                Me.Label46.Enabled = False
            Case 176
                Me.PictureBox96.Enabled = False
                Me.Label47.Enabled = False
            Case 177
                Me.PictureBox84.Enabled = False
                Me.Label41.Enabled = False
            Case 178
                Me.PictureBox86.Enabled = False
                Me.Label42.Enabled = False
            Case 179
                Me.PictureBox88.Enabled = False
                Me.Label44.Enabled = False
            Case 180
                Me.PictureBox82.Enabled = False
                Me.Label40.Enabled = False
            Case 182
                Me.PictureBox102.Enabled = False
                Me.Label50.Enabled = False
            Case 185
                Me.PictureBox21.Enabled = False
                Me.Label11.Enabled = False
                Me.PictureBox70.Enabled = False
                Me.Label34.Enabled = False
            Case 209
                Me.PictureBox119.Enabled = False
                Me.Label75.Enabled = False
            Case 282
                Me.PictureBox117.Enabled = False
                Me.Label74.Enabled = False
            ' Id 286 is the only Case that disables controls declared in the WithEvents list at
            ' the top of this class.
            Case 286
                Me.PictureBox160.Enabled = False
                Me.Label103.Enabled = False
        End Select
    End Sub


    ''' <summary>
    ''' Sets MdiParent before calling Show, so frmZHMX opens as a child window inside frmMain rather
    ''' than as a separate top-level window. DisableMenu id 123 disables this pair, which stops this
    ''' handler from firing.
    ''' </summary>
    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click
        frmZHMX.MdiParent = frmMain
        frmZHMX.Show()
    End Sub
    ''' <summary>
    ''' The picture and its caption open the same form, so a click on either part of a menu entry
    ''' behaves the same. If the target form changes, both handlers of the pair must change
    ''' together.
    ''' </summary>
    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        frmZHMX.MdiParent = frmMain
        frmZHMX.Show()
    End Sub
    ''' <summary>
    ''' A control's Cursor is shown only while the pointer is over that control. That is why no
    ''' MouseLeave handler is needed to set it back. Setting it again on every entry has no further
    ''' effect.
    ''' </summary>
    Private Sub PictureBox41_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.MouseEnter
        Me.PictureBox41.Cursor = Cursors.Hand
    End Sub
    Private Sub Label21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter
        Me.Label21.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Id 87 in DisableMenu disables this pair, which opens frmSRD.
    ''' </summary>
    Private Sub PictureBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.Click
        frmSRD.MdiParent = frmMain
        frmSRD.Show()
    End Sub
    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click
        frmSRD.MdiParent = frmMain
        frmSRD.Show()
    End Sub
    Private Sub Label23_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.MouseEnter
        Me.Label23.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox45_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.MouseEnter
        Me.PictureBox45.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Id 93 disables this pair together with PictureBox17 and Label9, so one permission controls
    ''' access to frmYuFD from two menu entries.
    ''' </summary>
    Private Sub PictureBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.Click
        frmYuFD.MdiParent = frmMain
        frmYuFD.Show()
    End Sub
    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        frmYuFD.MdiParent = frmMain
        frmYuFD.Show()
    End Sub
    Private Sub Label24_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.MouseEnter
        Me.Label24.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox47_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox47.MouseEnter
        Me.PictureBox47.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' The pair for frmYFD is switched off by id 99, which also disables PictureBox13 and Label7.
    ''' </summary>
    Private Sub PictureBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.Click
        frmYFD.MdiParent = frmMain
        frmYFD.Show()
    End Sub
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        frmYFD.MdiParent = frmMain
        frmYFD.Show()
    End Sub
    Private Sub PictureBox49_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox49.MouseEnter
        Me.PictureBox49.Cursor = Cursors.Hand
    End Sub
    Private Sub Label25_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.MouseEnter
        Me.Label25.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' The pair for frmFKD is switched off by id 105, which also disables PictureBox15 and Label8.
    ''' </summary>
    Private Sub PictureBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox51.Click
        frmFKD.MdiParent = frmMain
        frmFKD.Show()
    End Sub
    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.Click
        frmFKD.MdiParent = frmMain
        frmFKD.Show()
    End Sub
    Private Sub Label26_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label26.MouseEnter
        Me.Label26.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox51_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox51.MouseEnter
        Me.PictureBox51.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Id 111 disables this pair, which opens frmZJZZ.
    ''' </summary>
    Private Sub PictureBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox55.Click
        frmZJZZ.MdiParent = frmMain
        frmZJZZ.Show()
    End Sub
    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click
        frmZJZZ.MdiParent = frmMain
        frmZJZZ.Show()
    End Sub
    Private Sub PictureBox55_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox55.MouseEnter
        Me.PictureBox55.Cursor = Cursors.Hand
    End Sub
    Private Sub Label28_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.MouseEnter
        Me.Label28.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Id 117 disables this pair, which opens frmZJRZ.
    ''' </summary>
    Private Sub PictureBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox53.Click
        frmZJRZ.MdiParent = frmMain
        frmZJRZ.Show()
    End Sub
    Private Sub Label27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.Click
        frmZJRZ.MdiParent = frmMain
        frmZJRZ.Show()
    End Sub
    Private Sub Label27_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label27.MouseEnter
        Me.Label27.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox53_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox53.MouseEnter
        Me.PictureBox53.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Id 81 disables this pair, which opens frmFYD.
    ''' </summary>
    Private Sub PictureBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox43.Click
        frmFYD.MdiParent = frmMain
        frmFYD.Show()
    End Sub
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        frmFYD.MdiParent = frmMain
        frmFYD.Show()
    End Sub
    Private Sub PictureBox43_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox43.MouseEnter
        Me.PictureBox43.Cursor = Cursors.Hand
    End Sub
    Private Sub Label22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.MouseEnter
        Me.Label22.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Id 169 disables this pair together with PictureBox78 and Label38, so two menu entries share
    ''' one permission.
    ''' </summary>
    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        frmHW.MdiParent = frmMain
        frmHW.Show()
    End Sub

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        frmHW.MdiParent = frmMain
        frmHW.Show()
    End Sub
    Private Sub PictureBox39_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.MouseEnter
        Me.PictureBox39.Cursor = Cursors.Hand
    End Sub
    Private Sub Label20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.MouseEnter
        Me.Label20.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Id 75 disables this pair, which opens frmKCZ, along with PictureBox23 and Label12.
    ''' </summary>
    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click
        frmKCZ.MdiParent = frmMain
        frmKCZ.Show()
    End Sub
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        frmKCZ.MdiParent = frmMain
        frmKCZ.Show()
    End Sub
    Private Sub Label19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.MouseEnter
        Me.Label19.Cursor = Cursors.Hand
    End Sub
    Private Sub PictureBox37_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.MouseEnter
        Me.PictureBox37.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' No Case in DisableMenu disables PictureBox35 or Label18, so the entry for frmKCJG stays
    ''' enabled whatever permission string GetPo loads.
    ''' </summary>
    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        frmKCJG.MdiParent = frmMain
        frmKCJG.Show()
    End Sub
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        frmKCJG.MdiParent = frmMain
        frmKCJG.Show()
    End Sub
    Private Sub PictureBox35_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.MouseEnter
        Me.PictureBox35.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Like the other MouseEnter handlers, this one changes only the cursor and does not check
    ''' TestPower. Access depends only on whether DisableMenu has disabled the control.
    ''' </summary>
    Private Sub Label18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.MouseEnter
        Me.Label18.Cursor = Cursors.Hand
    End Sub
End Class
